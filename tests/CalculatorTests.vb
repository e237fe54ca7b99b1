''' <summary>
''' Drives frmMain as the start creates it: shown, its keys clicked by name and its menus through
''' Menu. One class, so that the tests run one after another.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    Private ReadOnly main As New Calculator.frmMain

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Function Find(name As String) As Control
        Return main.Controls.Find(name, True)(0)
    End Function

    Private Property Display As String
        Get
            Return Find("txtans").Text
        End Get
        Set(value As String)
            Find("txtans").Text = value
        End Set
    End Property

    Private Sub Press(ParamArray names() As String)
        For Each name In names
            CType(Find(name), Button).PerformClick()
        Next
    End Sub

    Private Function Calculate(first As String, operation As String, second As String) As String
        Display = first
        Press(operation)
        Display = second
        Press("btnEquals")
        Return Display
    End Function

    <Fact>
    Public Sub StartShowsIconAndMenus()
        Dim saved, expected As New System.IO.MemoryStream
        main.Icon.Save(saved)
        CType(New System.ComponentModel.ComponentResourceManager(GetType(Calculator.frmMain)).GetObject("$this.Icon"), System.Drawing.Icon).Save(expected)
        Assert.Equal(expected.ToArray(), saved.ToArray())
        Assert.Equal({"File", "Help"}, main.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text))
        Assert.Equal("=", Find("btnEquals").Text)
    End Sub

End Class
