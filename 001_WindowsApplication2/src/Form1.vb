Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstlista.ClearSelected()
        txtNombre.Clear()
        MsgBox("Bienvenido")
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Empty text and duplicates are added as typed.
        lstlista.Items.Add(txtNombre.Text)
        txtNombre.Clear()

    End Sub

    Private Sub lstlista_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstlista.KeyDown
        'cuando el borrar se pulsa en varios elementos se borran
        If e.KeyCode = Keys.Delete Then
            ' Removing an item shifts the later indices down, so going from the last selected
            ' index to the first keeps the remaining ones valid. With nothing selected the loop
            ' does not run.
            For i = lstlista.SelectedIndices.Count - 1 To 0 Step -1
                lstlista.Items.RemoveAt(lstlista.SelectedIndices.Item(i))
            Next
        End If
    End Sub

    Private Sub lstlista_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstlista.SelectedIndexChanged
        ' Filling txtNombre with the selected entry means pressing Añadir or Enter adds a copy of
        ' it. Text is the selected entry's text, or "" once it is removed (under Mono,
        ' GetItemText(Nothing) throws).
        txtNombre.Text = lstlista.Text
        txtselecion.Text = lstlista.Text
    End Sub

    Private Sub txtNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNombre.TextChanged

    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.Close()

    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        lstlista.Items.Clear()
        'esto borra toda la lista
    End Sub



    Private Sub txtselecion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtselecion.TextChanged

    End Sub

    Private Sub btnborrarsec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnborrarsec.Click

        'borrar seleccionado 
        If lstlista.SelectedIndex <> -1 Then
            ' SelectedIndex is -1 when nothing is selected, and RemoveAt(-1) would throw.
            lstlista.Items.RemoveAt(lstlista.SelectedIndex)
        End If

    End Sub
End Class
