' Implements a one-operation calculator window. Digit buttons build a number as text in txtans.
' Each operator button saves that entry in oper1, records its operator token in oper3 and empties
' the box. Btnequals_Click then reads the box again as the second operand and writes the result
' back. The fields oper1, oper2 and oper3 carry state between clicks, so an operator must be
' pressed before equals for a result to appear. The M buttons store, add to, recall and clear a
' separate value in dblM, with btnM as the indicator, and the menu items exit, open the help or
' info window, or start an email.
Partial Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' This holds the memory value, and btnM shows "M"
    ''' while one is stored.
    ''' </summary>
    Dim dblM As Double = 0
    ''' <summary>
    ''' oper1 and oper2 are Double, so each Val result keeps its fraction: "2.5" stays 2.5.
    ''' </summary>
    Dim oper1, oper2 As Double, oper3 As String

    Private Sub btnnum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum1.Click
        ' Digits are appended as characters, so 1 then 2 gives "12". The text only becomes a
        ' number when an operator, equals or a memory button reads it.
        txtans.Text = txtans.Text & "1"
    End Sub

    Private Sub btnnum2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum2.Click
        txtans.Text = txtans.Text & "2"
    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        oper3 = "+"
        ' Val reads the leading number and gives 0 for an empty box, so pressing an operator with
        ' nothing typed makes the first operand 0. Clearing afterwards lets the second operand be
        ' typed fresh.
        oper1 = Val(txtans.Text)
        txtans.Clear()

    End Sub

    Private Sub Btnequals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        ' oper3 is not reset after a result, so pressing equals again repeats the operation with
        ' the shown result as the second operand: 2 + 3 = shows 5, then = shows 7. If no operator
        ' was ever pressed, no branch matches and the box keeps its text.
        If oper3 = "+" Then
            oper2 = Val(txtans.Text)
            txtans.Text = oper1 + oper2
        ElseIf oper3 = "÷" Then
            oper2 = Val(txtans.Text)
            ' 7 / 2 shows 3.5. A zero divisor gives Infinity
            ' or NaN rather than an exception.
            txtans.Text = oper1 / oper2
        ElseIf oper3 = "x" Then
            oper2 = Val(txtans.Text)
            txtans.Text = oper1 * oper2
        ElseIf oper3 = "-" Then
            oper2 = Val(txtans.Text)
            txtans.Text = oper1 - oper2
        ElseIf oper3 = "^2" Then
            ' The squaring, root and percent branches use only oper1 and ignore anything typed
            ' after the operator, so 4, btnPower2, equals shows 16.
            txtans.Text = (oper1 ^ 2)
        ElseIf oper3 = "^" Then
            oper2 = Val(txtans.Text)
            ' 2 ^ 10 gives 1024, and a fractional exponent such as 9 ^ 0.5 gives 3.
            txtans.Text = (oper1 ^ oper2)
        ElseIf oper3 = "root" Then
            ' A negative first operand makes Math.Sqrt return NaN rather than throw.
            txtans.Text = Math.Sqrt(oper1)
        ElseIf oper3 = "%" Then
            ' 50, btnPercent, equals shows 0.5.
            txtans.Text = oper1 / 100
        End If

    End Sub

    Private Sub Btnnum3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum3.Click
        txtans.Text = txtans.Text & "3"
    End Sub

    Private Sub Btnnum4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum4.Click
        txtans.Text = txtans.Text & "4"
    End Sub

    Private Sub Btnnum5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum5.Click
        txtans.Text = txtans.Text & "5"
    End Sub

    Private Sub Btnnum6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum6.Click
        txtans.Text = txtans.Text & "6"
    End Sub

    Private Sub Btnnum7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum7.Click
        txtans.Text = txtans.Text & "7"
    End Sub

    Private Sub Btnnum8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum8.Click
        txtans.Text = txtans.Text & "8"
    End Sub

    Private Sub Btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Only the entry is emptied; oper1 and oper3 keep their values, so 5 + 9, clear, 2 = still
        ' shows 7.
        txtans.Clear()

    End Sub

    Private Sub Btndiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiv.Click
        oper3 = "÷"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub Btnnum0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum0.Click
        txtans.Text = txtans.Text & "0"
    End Sub

    Private Sub Btnnum9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnum9.Click
        txtans.Text = txtans.Text & "9"
    End Sub

    Private Sub btnmulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMulti.Click
        oper3 = "x"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub Btnsub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSub.Click
        oper3 = "-"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub mnuICHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuICHelp.Click
        ' A new window is created on each click and shown without blocking, so repeated clicks
        ' open several help windows.
        Dim CHelp As New frmCHelp
        CHelp.Show()

    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        ' The mailto URI is handed to whatever program the system registers for mail links.
        Process.Start("mailto:contact@mail.example?subject=Calculator")

    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim Info As New frmInfo
        Info.Show()

    End Sub

    Private Sub btnXPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXPower.Click
        oper3 = "^"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub btnRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoot.Click
        oper3 = "root"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub btnPower2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPower2.Click
        oper3 = "^2"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub btnPercent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPercent.Click
        oper3 = "%"
        oper1 = Val(txtans.Text)
        txtans.Clear()
    End Sub

    Private Sub btnMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMC.Click
        ' Setting the memory back to 0 and blanking btnM turns the indicator off.
        dblM = 0
        btnM.Text = ""
    End Sub

    Private Sub btnMR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMR.Click
        ' The recalled value replaces the current entry rather than being appended to it. With no
        ' stored value this shows 0.
        txtans.Text = dblM


    End Sub

    Private Sub btnMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMS.Click
        ' Storing empties the entry, unlike M+ below, which leaves it in place.
        dblM = Val(txtans.Text)
        btnM.Text = "M"
        txtans.Clear()

    End Sub

    Private Sub btnMPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMPlus.Click
        ' An empty box adds 0 through Val. btnM shows M even when the running total is 0.
        dblM = dblM + Val(txtans.Text)
        btnM.Text = "M"

    End Sub

End Class
