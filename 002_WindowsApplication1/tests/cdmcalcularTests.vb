' Drives cdmcalcular as the program wires it: controls found by name, their own events raised.
' salir ends the process (End), so it is checked by hand.
Public Class cdmcalcularTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so field contents and radio choices never carry
    ''' over between tests.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.cdmcalcular()

    Private Function Field(ByVal name As String) As TextBox
        ' CType throws InvalidCastException if the named control is not a TextBox.
        Return CType(form.Controls(name), TextBox)
    End Function

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    Private Sub Choose(ByVal name As String)
        ' The setter raises CheckedChanged only when the value actually changes, so choosing an
        ' already checked button triggers nothing.
        CType(form.Controls(name), RadioButton).Checked = True
    End Sub

    Private Sub Calculate(ByVal x As String, ByVal y As String, ByVal z As String)
        Field("txtx").Text = x
        Field("txty").Text = y
        Field("txtz").Text = z
        Raise(form.Controls("btncalcular"), "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub StartOpensTheCalculator()
        Dim app = GetType(WindowsApplication1.cdmcalcular).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim instance = Activator.CreateInstance(app)
        Raise(instance, "OnCreateMainForm")
        Dim main = CType(app.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(instance), Form)
        Assert.IsType(Of WindowsApplication1.cdmcalcular)(main)
        Assert.Equal("teorema de pitagora", main.Text)
    End Sub

    <Theory>
    <InlineData("opty", "txty")>
    <InlineData("optx", "txtx")>
    <InlineData("optz", "txtz")>
    Public Sub ChoosingTheUnknownClearsTheFieldsAndLocksOnlyIt(ByVal choice As String, ByVal unknown As String)
        For Each name In {"txtx", "txty", "txtz"}
            ' Each field is seeded with "7" so the clearing done by the choice can be seen.
            Field(name).Text = "7"
        Next
        Choose(choice)
        For Each name In {"txtx", "txty", "txtz"}
            ' Trim lets a field that was blanked to spaces still pass.
            Assert.Equal("", Field(name).Text.Trim())
            ' name = unknown is True only for the chosen field, so exactly that one field must be
            ' ReadOnly.
            Assert.Equal(name = unknown, Field(name).ReadOnly)
        Next
    End Sub

    ''' <summary>
    ''' Worked cases: 3 and 4 give √(9+16)=5; 4 and 5 give x=√(25−16)=3; 5 and 13 give
    ''' y=√(169−25)=12.
    ''' </summary>
    <Theory>
    <InlineData("optz", "3", "4", "", "txtz", "5")>
    <InlineData("optx", "", "4", "5", "txtx", "3")>
    <InlineData("opty", "5", "", "13", "txty", "12")>
    Public Sub CalcularComputesTheChosenSide(ByVal choice As String, ByVal x As String, ByVal y As String, ByVal z As String, ByVal unknown As String, ByVal expected As String)
        ' The choice comes first because choosing clears all three fields, which would wipe values
        ' set by Calculate.
        Choose(choice)
        Calculate(x, y, z)
        Assert.Equal(expected, Field(unknown).Text)
    End Sub

    <Fact>
    Public Sub BlankInputCountsAsZero()
        Choose("optz")
        ' Both " " and "" count as 0, so z is √(9+0)=3.
        Calculate("3", " ", "")
        Assert.Equal("3", Field("txtz").Text)
    End Sub
End Class
