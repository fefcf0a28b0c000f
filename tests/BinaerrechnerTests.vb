''' <summary>
''' Drives the real form as the program starts it: shown, controls found by name, buttons clicked.
''' </summary>
Public Class BinaerrechnerTests
    Implements IDisposable

    ''' <summary>
    ''' Place values from largest to smallest. Each value n names a ButtonN and TextBoxN pair, so
    ''' Ziffern reads the digits most significant first.
    ''' </summary>
    Private ReadOnly Stellen As Integer() = {2048, 1024, 512, 256, 128, 64, 32, 16, 8, 4, 2, 1}
    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test starts with a
    ''' fresh form.
    ''' </summary>
    Private ReadOnly Form As New WindowsApplication1.Binärrechner()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Control(name As String) As Control
        ' Find with True also searches nested controls, such as boxes inside group boxes. Single
        ' fails the test if a name is missing or appears twice.
        Return Form.Controls.Find(name, True).Single()
    End Function

    Private Sub Klick(name As String)
        CType(Control(name), Button).PerformClick()
    End Sub

    ''' <summary>The twelve digits, largest place value first.</summary>
    Private Function Ziffern() As String
        ' For example, after clicking Button1, Button4 and Button64 this returns "000001000101".
        Return String.Concat(Stellen.Select(Function(n) Control("TextBox" & n).Text))
    End Function

    <Fact>
    Public Sub Start_ShowsTitleGroupsZeroDigitsAndIcon()
        Assert.True(Form.Visible)
        Assert.Equal("Binär- Rechner", Form.Text)
        Assert.Equal({"Dezimal", "Befehl", "Binär"}, {"GroupBox3", "GroupBox2", "GroupBox1"}.Select(Function(g) Control(g).Text))
        Assert.Equal("000000000000", Ziffern())
        Assert.NotNull(Form.Icon)
    End Sub

    <Fact>
    Public Sub Stellenknopf_FlipsItsOwnBox_AndOtherTextBecomesZero()
        For Each n In Stellen
            Klick("Button" & n)
            Assert.Equal("1", Control("TextBox" & n).Text)
            Klick("Button" & n)
            Assert.Equal("0", Control("TextBox" & n).Text)
            ' The box now holds text that is neither digit, and the click must still leave "0".
            Control("TextBox" & n).Text = "x"
            Klick("Button" & n)
            Assert.Equal("0", Control("TextBox" & n).Text)
        Next
    End Sub

    <Fact>
    Public Sub BerechneDezimal_AddsBoxesHoldingOne_AndStartsAgainOnEachClick()
        Klick("Button1")
        Klick("Button4")
        Klick("Button64")
        ' The box holding "x" adds nothing, so the sum is 1 + 4 + 64 = 69. The second click also
        ' shows 69, not 138, because the total restarts on each click.
        Control("TextBox2048").Text = "x"
        Klick("Button_Dezi")
        Assert.Equal("69", Control("TextBox_Dezimal").Text)
        Klick("Button_Dezi")
        Assert.Equal("69", Control("TextBox_Dezimal").Text)
    End Sub

    <Fact>
    Public Sub BerechneDezimal_CountsEveryPlaceValue()
        For Each n In Stellen
            Klick("Button" & n)
        Next
        Klick("Button_Dezi")
        ' All twelve place values together give 4095.
        Assert.Equal("4095", Control("TextBox_Dezimal").Text)
    End Sub

    <Fact>
    Public Sub BerechneBinaer_SplitsLeadingNumber_CutsAt4095_AndNoNumberGivesZero()
        Dim dezimal = Control("TextBox_Dezimal")
        ' Only the leading 100 is used: 64 + 32 + 4 gives 000001100100.
        dezimal.Text = "100 Stück"
        Klick("Button3")
        Assert.Equal("000001100100", Ziffern())

        ' 5000 does not fit in twelve digits, so the field is set back to 4095 and every digit
        ' becomes 1.
        dezimal.Text = "5000"
        Klick("Button3")
        Assert.Equal("111111111111", Ziffern())
        Assert.Equal("4095", dezimal.Text)

        dezimal.Text = "keine Zahl"
        Klick("Button3")
        Assert.Equal("000000000000", Ziffern())
    End Sub

    <Fact>
    Public Sub KlickInsDezimalfeld_EmptiesIt()
        Dim dezimal = Control("TextBox_Dezimal")
        dezimal.Text = "123"
        ' OnClick is protected, so reflection raises the Click event as a mouse click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dezimal, {EventArgs.Empty})
        Assert.Equal("", dezimal.Text)
    End Sub
End Class
