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

    ''' <summary>
    ''' Disposes every open form, including help and info windows opened through the menus, so no
    ''' form carries over into the next test. ToList copies the collection first because disposing a
    ''' form changes Application.OpenForms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Searches child controls at every depth and takes the first match. A name with no match gives
    ''' an empty array, so indexing it throws.
    ''' </summary>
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

    ''' <summary>
    ''' Each name must belong to a Button, or the cast throws. PerformClick runs the same handler as
    ''' a real click.
    ''' </summary>
    Private Sub Press(ParamArray names() As String)
        For Each name In names
            CType(Find(name), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' For a one-number operation the second operand is passed as "", so the display is empty when
    ''' equals is pressed.
    ''' </summary>
    Private Function Calculate(first As String, operation As String, second As String) As String
        Display = first
        Press(operation)
        Display = second
        Press("btnEquals")
        Return Display
    End Function

    <Fact>
    Public Sub StartShowsIconAndMenus()
        ' Compares the saved bytes of the shown icon with the icon stored in the form's resources.
        Dim saved, expected As New System.IO.MemoryStream
        main.Icon.Save(saved)
        CType(New System.ComponentModel.ComponentResourceManager(GetType(Calculator.frmMain)).GetObject("$this.Icon"), System.Drawing.Icon).Save(expected)
        Assert.Equal(expected.ToArray(), saved.ToArray())
        Assert.Equal({"File", "Help"}, main.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text))
        Assert.Equal("=", Find("btnEquals").Text)
    End Sub

    <Fact>
    Public Sub DigitsAppendToDisplay()
        Press("btnnum1", "btnnum2", "btnnum3", "btnnum4", "btnnum5", "btnnum6", "btnnum7", "btnnum8", "btnnum9", "btnnum0")
        Assert.Equal("1234567890", Display)
    End Sub

    <Fact>
    Public Sub TwoNumberOperations()
        Assert.Equal("9", Calculate("7", "btnAdd", "2"))
        Assert.Equal("5", Calculate("7", "btnSub", "2"))
        Assert.Equal("14", Calculate("7", "btnMulti", "2"))
        Assert.Equal("3.5", Calculate("7", "btnDiv", "2"))
        Assert.Equal("49", Calculate("7", "btnXPower", "2"))
        ' 50000 x 50000 = 2,500,000,000, which is above the Int32 maximum of 2,147,483,647. A
        ' correct result shows the product is not held in a 32-bit integer.
        Assert.Equal("2500000000", Calculate("50000", "btnMulti", "50000"))
    End Sub

    <Fact>
    Public Sub OneNumberOperations()
        Assert.Equal("81", Calculate("9", "btnPower2", ""))
        Assert.Equal("3", Calculate("9", "btnRoot", ""))
        ' 50 percent gives 0.5, which is 50 divided by 100.
        Assert.Equal("0.5", Calculate("50", "btnPercent", ""))
    End Sub

    <Fact>
    Public Sub EqualsAgainRepeatsWithShownResult()
        Assert.Equal("5", Calculate("2", "btnAdd", "3"))
        ' The test expects 7 rather than 8 (5 + 3). So a repeated equals does not simply re-add
        ' the last operand 3.
        Press("btnEquals")
        Assert.Equal("7", Display)
    End Sub

    <Fact>
    Public Sub ClearEmptiesDisplay()
        Display = "123"
        Press("btnClear")
        Assert.Equal("", Display)
    End Sub

    <Fact>
    Public Sub Memory()
        Display = "5"
        Press("btnMS")
        ' Storing empties the display and turns on the M indicator. Memory clear turns the
        ' indicator off again.
        Assert.Equal("", Display)
        Assert.Equal("M", Find("btnM").Text)
        Press("btnMR")
        Assert.Equal("5", Display)
        Display = "3"
        Press("btnMPlus", "btnMR")
        Assert.Equal("8", Display)
        Press("btnMC", "btnMR")
        Assert.Equal("0", Display)
        Assert.Equal("", Find("btnM").Text)
        Display = ""
        ' Storing an empty display recalls as 0, the same as after memory clear.
        Press("btnMS", "btnMR")
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub FileExitClosesMainWindow()
        main.Menu.MenuItems(0).MenuItems(0).PerformClick()
        ' File's first item hides the main window, so Visible is False.
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub HelpMenuOpensHelpAndInfo()
        ' Opens Help's first and fourth items. Single then requires exactly one help form and one
        ' info form to be open.
        main.Menu.MenuItems(1).MenuItems(0).PerformClick()
        main.Menu.MenuItems(1).MenuItems(3).PerformClick()
        Dim help = Application.OpenForms.OfType(Of Calculator.frmCHelp)().Single()
        Dim info = Application.OpenForms.OfType(Of Calculator.frmInfo)().Single()
        Assert.Equal("Calculator Help", help.Text)
        Assert.Contains("MS stores", help.Controls(0).Text)
        ' The info text begins with the assembly name and version that frmInfo reads at
        ' construction.
        Assert.StartsWith("Calculator 1.0.0.0", info.Controls(0).Text)
    End Sub

    <Fact>
    Public Sub FractionalResultStaysAnOperand()
        Assert.Equal("3.5", Calculate("7", "btnDiv", "2"))
        ' The fractional result 3.5 is fed back as the first operand: 3.5 x 2 = 7.
        Assert.Equal("7", Calculate(Display, "btnMulti", "2"))
    End Sub

    <Fact>
    Public Sub EmptyDisplayReadsAsZero()
        ' An empty first operand counts as 0, so 0 + 5 = 5.
        Assert.Equal("5", Calculate("", "btnAdd", "5"))
    End Sub

    <Fact>
    Public Sub EqualsWithoutOperatorLeavesDisplay()
        Display = "42"
        Press("btnEquals")
        Assert.Equal("42", Display)
    End Sub

    <Fact>
    Public Sub ZeroDivisorShowsInfinity()
        ' Dividing by zero yields Infinity, as floating-point division does, rather than raising
        ' an error.
        Assert.Equal("Infinity", Calculate("5", "btnDiv", "0"))
    End Sub

End Class
