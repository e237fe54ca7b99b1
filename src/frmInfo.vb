Partial Public Class frmInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Dim name As System.Reflection.AssemblyName = GetType(frmInfo).Assembly.GetName()
        lblInfo.Text = name.Name & " " & name.Version.ToString() & vbCrLf & vbCrLf & _
            "A calculator for + - x /, powers, square roots and percent, with a memory."

    End Sub

End Class
