' Drives Form1 as the program wires it: controls found by name, their own events raised.
' The form is not shown, since its Load opens a modal MsgBox.
Public Class Form1Tests

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test starts with a
    ''' fresh form and an empty list.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication2.Form1()

    Private Function Find(ByVal name As String) As Control
        ' The string indexer searches only the form's direct children by Name. It returns Nothing
        ' when no child has that name, so a renamed or nested control fails later with a null
        ' reference.
        Return form.Controls(name)
    End Function

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args As Object())
        ' Invoking a protected On<Event> method runs the handlers wired to that control as a user
        ' action would. If no method of that name exists, GetMethod returns Nothing and Invoke
        ' throws.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    Private Sub Click(ByVal name As String)
        Raise(Find(name), "OnClick", EventArgs.Empty)
    End Sub

    Private Function List() As ListBox
        Return CType(Find("lstlista"), ListBox)
    End Function

    Private Sub Fill(ByVal ParamArray entries As String())
        ' AddRange fills the list without going through cmdAdd, so the selection and delete tests
        ' do not depend on the add path.
        List.Items.AddRange(entries)
    End Sub

    <Fact>
    Public Sub StartOpensTheListWindow()
        Dim app = GetType(WindowsApplication2.Form1).Assembly.GetType("WindowsApplication2.My.MyApplication")
        Dim instance = Activator.CreateInstance(app)
        ' The application framework calls OnCreateMainForm at startup to assign MainForm. Calling
        ' it directly avoids Run and its message loop.
        Raise(instance, "OnCreateMainForm")
        Dim main = CType(app.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(instance), Form)
        Assert.IsType(Of WindowsApplication2.Form1)(main)
        Assert.Equal("lista", main.Text)
    End Sub

    <Fact>
    Public Sub AddPutsTheTypedTextInTheListAndEmptiesTheBox()
        Find("txtNombre").Text = "uno"
        Click("cmdAdd")
        ' Cast turns the ObjectCollection into a sequence, so the assertion compares the items in
        ' order.
        Assert.Equal(New Object() {"uno"}, List.Items.Cast(Of Object)())
        Assert.Equal("", Find("txtNombre").Text)
        ' Enter clicks Añadir.
        Assert.Same(Find("cmdAdd"), form.AcceptButton)
    End Sub

    <Fact>
    Public Sub SelectingAnEntryShowsIt()
        Fill("uno", "dos")
        ' Setting SelectedIndex raises SelectedIndexChanged, which is the path that fills both
        ' text boxes.
        List.SelectedIndex = 1
        Assert.Equal("dos", Find("txtselecion").Text)
        Assert.Equal("dos", Find("txtNombre").Text)
    End Sub

    <Fact>
    Public Sub BorrarSelecionadaRemovesTheSelectedEntry()
        Fill("uno", "dos", "tres")
        List.SelectedIndex = 1
        Click("btnborrarsec")
        Assert.Equal(New Object() {"uno", "tres"}, List.Items.Cast(Of Object)())
        Assert.Equal("", Find("txtselecion").Text)
    End Sub

    <Fact>
    Public Sub BorrarSelecionadaWithNothingSelectedDoesNothing()
        Fill("uno", "dos")
        ' Nothing has been selected, so SelectedIndex is still -1.
        Click("btnborrarsec")
        Assert.Equal(New Object() {"uno", "dos"}, List.Items.Cast(Of Object)())
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesTheSelectedEntry()
        Fill("uno", "dos", "tres")
        List.SelectedIndex = 2
        Raise(List, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal(New Object() {"uno", "dos"}, List.Items.Cast(Of Object)())
    End Sub

    <Fact>
    Public Sub BorrarTodoEmptiesTheList()
        Fill("uno", "dos")
        Click("btndelete")
        Assert.Empty(List.Items)
    End Sub

    <Fact>
    Public Sub CerrarClosesTheWindow()
        Click("cmdCerrar")
        ' The form was never shown, so the test checks disposal rather than visibility.
        Assert.True(form.IsDisposed)
    End Sub
End Class
