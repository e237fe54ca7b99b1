Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnnum1 As System.Windows.Forms.Button
    Friend WithEvents btnnum2 As System.Windows.Forms.Button
    Friend WithEvents btnnum3 As System.Windows.Forms.Button
    Friend WithEvents btnnum4 As System.Windows.Forms.Button
    Friend WithEvents btnnum5 As System.Windows.Forms.Button
    Friend WithEvents btnnum6 As System.Windows.Forms.Button
    Friend WithEvents btnnum7 As System.Windows.Forms.Button
    Friend WithEvents btnnum8 As System.Windows.Forms.Button
    Friend WithEvents btnnum9 As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDiv As System.Windows.Forms.Button
    Friend WithEvents btnMulti As System.Windows.Forms.Button
    Friend WithEvents btnSub As System.Windows.Forms.Button
    Friend WithEvents btnnum0 As System.Windows.Forms.Button
    Friend WithEvents btnEquals As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuICHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIContact As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIInfo As System.Windows.Forms.MenuItem
    Friend WithEvents btnXPower As System.Windows.Forms.Button
    Friend WithEvents btnRoot As System.Windows.Forms.Button
    Friend WithEvents btnPower2 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnM As System.Windows.Forms.Button
    Friend WithEvents btnMC As System.Windows.Forms.Button
    Friend WithEvents btnMR As System.Windows.Forms.Button
    Friend WithEvents btnMS As System.Windows.Forms.Button
    Friend WithEvents btnMPlus As System.Windows.Forms.Button
    Friend WithEvents txtans As System.Windows.Forms.TextBox
    Friend WithEvents btnPercent As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnnum1 = New System.Windows.Forms.Button
        Me.btnnum2 = New System.Windows.Forms.Button
        Me.btnnum3 = New System.Windows.Forms.Button
        Me.btnnum4 = New System.Windows.Forms.Button
        Me.btnnum5 = New System.Windows.Forms.Button
        Me.btnnum6 = New System.Windows.Forms.Button
        Me.btnnum7 = New System.Windows.Forms.Button
        Me.btnnum8 = New System.Windows.Forms.Button
        Me.btnnum9 = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDiv = New System.Windows.Forms.Button
        Me.btnMulti = New System.Windows.Forms.Button
        Me.btnSub = New System.Windows.Forms.Button
        Me.btnnum0 = New System.Windows.Forms.Button
        Me.btnEquals = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnPower2 = New System.Windows.Forms.Button
        Me.btnXPower = New System.Windows.Forms.Button
        Me.btnRoot = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnPercent = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuIExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuICHelp = New System.Windows.Forms.MenuItem
        Me.mnuIContact = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuIInfo = New System.Windows.Forms.MenuItem
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnM = New System.Windows.Forms.Button
        Me.btnMC = New System.Windows.Forms.Button
        Me.btnMR = New System.Windows.Forms.Button
        Me.btnMS = New System.Windows.Forms.Button
        Me.btnMPlus = New System.Windows.Forms.Button
        Me.txtans = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnnum1
        '
        Me.btnnum1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum1.Location = New System.Drawing.Point(8, 8)
        Me.btnnum1.Name = "btnnum1"
        Me.btnnum1.Size = New System.Drawing.Size(32, 23)
        Me.btnnum1.TabIndex = 1
        Me.btnnum1.Text = "1"
        '
        'btnnum2
        '
        Me.btnnum2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum2.Location = New System.Drawing.Point(48, 8)
        Me.btnnum2.Name = "btnnum2"
        Me.btnnum2.Size = New System.Drawing.Size(32, 23)
        Me.btnnum2.TabIndex = 2
        Me.btnnum2.Text = "2"
        '
        'btnnum3
        '
        Me.btnnum3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum3.Location = New System.Drawing.Point(88, 8)
        Me.btnnum3.Name = "btnnum3"
        Me.btnnum3.Size = New System.Drawing.Size(32, 23)
        Me.btnnum3.TabIndex = 3
        Me.btnnum3.Text = "3"
        '
        'btnnum4
        '
        Me.btnnum4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum4.Location = New System.Drawing.Point(8, 40)
        Me.btnnum4.Name = "btnnum4"
        Me.btnnum4.Size = New System.Drawing.Size(32, 23)
        Me.btnnum4.TabIndex = 4
        Me.btnnum4.Text = "4"
        '
        'btnnum5
        '
        Me.btnnum5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum5.Location = New System.Drawing.Point(48, 40)
        Me.btnnum5.Name = "btnnum5"
        Me.btnnum5.Size = New System.Drawing.Size(32, 23)
        Me.btnnum5.TabIndex = 5
        Me.btnnum5.Text = "5"
        '
        'btnnum6
        '
        Me.btnnum6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum6.Location = New System.Drawing.Point(88, 40)
        Me.btnnum6.Name = "btnnum6"
        Me.btnnum6.Size = New System.Drawing.Size(32, 23)
        Me.btnnum6.TabIndex = 6
        Me.btnnum6.Text = "6"
        '
        'btnnum7
        '
        Me.btnnum7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum7.Location = New System.Drawing.Point(8, 72)
        Me.btnnum7.Name = "btnnum7"
        Me.btnnum7.Size = New System.Drawing.Size(32, 23)
        Me.btnnum7.TabIndex = 7
        Me.btnnum7.Text = "7"
        '
        'btnnum8
        '
        Me.btnnum8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum8.Location = New System.Drawing.Point(48, 72)
        Me.btnnum8.Name = "btnnum8"
        Me.btnnum8.Size = New System.Drawing.Size(32, 23)
        Me.btnnum8.TabIndex = 8
        Me.btnnum8.Text = "8"
        '
        'btnnum9
        '
        Me.btnnum9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum9.Location = New System.Drawing.Point(88, 72)
        Me.btnnum9.Name = "btnnum9"
        Me.btnnum9.Size = New System.Drawing.Size(32, 23)
        Me.btnnum9.TabIndex = 9
        Me.btnnum9.Text = "9"
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(8, 8)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(32, 23)
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "+"
        '
        'btnDiv
        '
        Me.btnDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiv.Location = New System.Drawing.Point(8, 40)
        Me.btnDiv.Name = "btnDiv"
        Me.btnDiv.Size = New System.Drawing.Size(32, 23)
        Me.btnDiv.TabIndex = 11
        Me.btnDiv.Text = "/"
        '
        'btnMulti
        '
        Me.btnMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMulti.Location = New System.Drawing.Point(8, 72)
        Me.btnMulti.Name = "btnMulti"
        Me.btnMulti.Size = New System.Drawing.Size(32, 23)
        Me.btnMulti.TabIndex = 12
        Me.btnMulti.Text = "x"
        '
        'btnSub
        '
        Me.btnSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSub.Location = New System.Drawing.Point(8, 104)
        Me.btnSub.Name = "btnSub"
        Me.btnSub.Size = New System.Drawing.Size(32, 23)
        Me.btnSub.TabIndex = 13
        Me.btnSub.Text = "-"
        '
        'btnnum0
        '
        Me.btnnum0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnum0.Location = New System.Drawing.Point(8, 104)
        Me.btnnum0.Name = "btnnum0"
        Me.btnnum0.Size = New System.Drawing.Size(32, 23)
        Me.btnnum0.TabIndex = 14
        Me.btnnum0.Text = "0"
        '
        'btnEquals
        '
        Me.btnEquals.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEquals.Location = New System.Drawing.Point(88, 104)
        Me.btnEquals.Name = "btnEquals"
        Me.btnEquals.Size = New System.Drawing.Size(32, 23)
        Me.btnEquals.TabIndex = 15
        Me.btnEquals.Text = "="
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(48, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 23)
        Me.Button1.TabIndex = 16
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnnum6)
        Me.Panel1.Controls.Add(Me.btnnum5)
        Me.Panel1.Controls.Add(Me.btnnum4)
        Me.Panel1.Controls.Add(Me.btnnum3)
        Me.Panel1.Controls.Add(Me.btnnum2)
        Me.Panel1.Controls.Add(Me.btnnum1)
        Me.Panel1.Controls.Add(Me.btnnum9)
        Me.Panel1.Controls.Add(Me.btnnum0)
        Me.Panel1.Controls.Add(Me.btnEquals)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnnum8)
        Me.Panel1.Controls.Add(Me.btnnum7)
        Me.Panel1.Location = New System.Drawing.Point(56, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(128, 136)
        Me.Panel1.TabIndex = 17
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.btnAdd)
        Me.Panel2.Controls.Add(Me.btnDiv)
        Me.Panel2.Controls.Add(Me.btnMulti)
        Me.Panel2.Controls.Add(Me.btnSub)
        Me.Panel2.Controls.Add(Me.btnPower2)
        Me.Panel2.Controls.Add(Me.btnXPower)
        Me.Panel2.Controls.Add(Me.btnRoot)
        Me.Panel2.Location = New System.Drawing.Point(190, 50)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(88, 136)
        Me.Panel2.TabIndex = 18
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(48, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 23)
        Me.Button2.TabIndex = 23
        '
        'btnPower2
        '
        Me.btnPower2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPower2.Location = New System.Drawing.Point(48, 8)
        Me.btnPower2.Name = "btnPower2"
        Me.btnPower2.Size = New System.Drawing.Size(32, 23)
        Me.btnPower2.TabIndex = 22
        Me.btnPower2.Text = "x²"
        '
        'btnXPower
        '
        Me.btnXPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXPower.Location = New System.Drawing.Point(48, 40)
        Me.btnXPower.Name = "btnXPower"
        Me.btnXPower.Size = New System.Drawing.Size(32, 23)
        Me.btnXPower.TabIndex = 20
        Me.btnXPower.Text = "x^"
        '
        'btnRoot
        '
        Me.btnRoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoot.Location = New System.Drawing.Point(48, 72)
        Me.btnRoot.Name = "btnRoot"
        Me.btnRoot.Size = New System.Drawing.Size(32, 23)
        Me.btnRoot.TabIndex = 21
        Me.btnRoot.Text = "v"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnPercent)
        Me.Panel3.Controls.Add(Me.btnClear)
        Me.Panel3.Location = New System.Drawing.Point(190, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(88, 40)
        Me.Panel3.TabIndex = 19
        '
        'btnPercent
        '
        Me.btnPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPercent.Location = New System.Drawing.Point(48, 8)
        Me.btnPercent.Name = "btnPercent"
        Me.btnPercent.Size = New System.Drawing.Size(32, 23)
        Me.btnPercent.TabIndex = 15
        Me.btnPercent.Text = "%"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(10, 8)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(32, 23)
        Me.btnClear.TabIndex = 14
        Me.btnClear.Text = "C"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIExit})
        Me.mnuFile.Text = "File"
        '
        'mnuIExit
        '
        Me.mnuIExit.Index = 0
        Me.mnuIExit.Text = "Exit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuICHelp, Me.mnuIContact, Me.MenuItem3, Me.mnuIInfo})
        Me.mnuHelp.Text = "Help"
        '
        'mnuICHelp
        '
        Me.mnuICHelp.Index = 0
        Me.mnuICHelp.Text = "Calculator Help"
        '
        'mnuIContact
        '
        Me.mnuIContact.Index = 1
        Me.mnuIContact.Text = "Contact"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'mnuIInfo
        '
        Me.mnuIInfo.Index = 3
        Me.mnuIInfo.Text = "Info"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnM)
        Me.Panel4.Controls.Add(Me.btnMC)
        Me.Panel4.Controls.Add(Me.btnMR)
        Me.Panel4.Controls.Add(Me.btnMS)
        Me.Panel4.Controls.Add(Me.btnMPlus)
        Me.Panel4.Location = New System.Drawing.Point(12, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(38, 182)
        Me.Panel4.TabIndex = 24
        '
        'btnM
        '
        Me.btnM.Enabled = False
        Me.btnM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM.Location = New System.Drawing.Point(3, 3)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(32, 23)
        Me.btnM.TabIndex = 23
        '
        'btnMC
        '
        Me.btnMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMC.Location = New System.Drawing.Point(3, 54)
        Me.btnMC.Name = "btnMC"
        Me.btnMC.Size = New System.Drawing.Size(32, 23)
        Me.btnMC.TabIndex = 10
        Me.btnMC.Text = "MC"
        '
        'btnMR
        '
        Me.btnMR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMR.Location = New System.Drawing.Point(3, 86)
        Me.btnMR.Name = "btnMR"
        Me.btnMR.Size = New System.Drawing.Size(32, 23)
        Me.btnMR.TabIndex = 11
        Me.btnMR.Text = "MR"
        '
        'btnMS
        '
        Me.btnMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMS.Location = New System.Drawing.Point(3, 118)
        Me.btnMS.Name = "btnMS"
        Me.btnMS.Size = New System.Drawing.Size(32, 23)
        Me.btnMS.TabIndex = 12
        Me.btnMS.Text = "MS"
        '
        'btnMPlus
        '
        Me.btnMPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMPlus.Location = New System.Drawing.Point(3, 150)
        Me.btnMPlus.Name = "btnMPlus"
        Me.btnMPlus.Size = New System.Drawing.Size(32, 23)
        Me.btnMPlus.TabIndex = 13
        Me.btnMPlus.Text = "M+"
        '
        'txtans
        '
        Me.txtans.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtans.Location = New System.Drawing.Point(56, 4)
        Me.txtans.Name = "txtans"
        Me.txtans.Size = New System.Drawing.Size(128, 38)
        Me.txtans.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(290, 196)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtans)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "CalmeNo Calculator 2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
