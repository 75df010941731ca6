''' <summary>
''' Windows form that finds the missing side of a right triangle, where x and y are the legs and z
''' is the hypotenuse. Choosing an option button clears all three boxes and makes the chosen side's
''' box read-only. The calculate button then reads the other two boxes and writes the result into
''' that locked box.
''' </summary>
Public Class cdmcalcular


    Private Sub cdmsalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cdmsalir.Click
        End

    End Sub

 
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Clears all sides and locks y, the unknown, so only the calculation writes it.
    ''' </summary>
    Private Sub opty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opty.CheckedChanged
        ' The boxes are set to a single space, which Val reads as 0.
        txtx.Text = " "
        txty.Text = " "
        txtz.Text = " "
        txty.ReadOnly = True
        txtx.ReadOnly = False
        txtz.ReadOnly = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the option being unchecked and the one being checked, so the
    ''' boxes are cleared on either event.
    ''' </summary>
    Private Sub optx_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optx.CheckedChanged
        txtx.Text = " "
        txty.Text = " "
        txtz.Text = " "
        txty.ReadOnly = False
        txtx.ReadOnly = True
        txtz.ReadOnly = False

    End Sub


    Private Sub txtz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtz.TextChanged

    End Sub

    Private Sub optz_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optz.CheckedChanged
        txtx.Text = " "
        txty.Text = " "
        txtz.Text = " "
        txty.ReadOnly = False
        txtx.ReadOnly = False
        txtz.ReadOnly = True
    End Sub


    ''' <summary>
    ''' Val reads only the leading number, with '.' as decimal point, and gives 0 for blank or text
    ''' input.
    ''' </summary>
    Private Sub btncalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalcular.Click

        ' If no option is checked, no branch runs and nothing is written.
        If optx.Checked = True Then
            ' Example: z = 5, y = 4 gives (25 - 16) ^ 0.5 = 3.
            If Val(txty.Text) ^ 2 > Val(txtz.Text) ^ 2 Then
                MsgBox("El cateto no puede ser mayor que la hipotenusa")
                Exit Sub
            End If
            txtx.Text = ((Val(txtz.Text) ^ 2) - (Val(txty.Text) ^ 2)) ^ 0.5
        ElseIf opty.Checked = True Then
            ' Example: z = 13, x = 5 gives (169 - 25) ^ 0.5 = 12.
            If Val(txtx.Text) ^ 2 > Val(txtz.Text) ^ 2 Then
                MsgBox("El cateto no puede ser mayor que la hipotenusa")
                Exit Sub
            End If
            txty.Text = ((Val(txtz.Text) ^ 2) - (Val(txtx.Text) ^ 2)) ^ 0.5

        ElseIf optz.Checked = True Then
            ' Example: x = 3, y = 4 gives (9 + 16) ^ 0.5 = 5.
            txtz.Text = ((Val(txtx.Text) ^ 2) + (Val(txty.Text) ^ 2)) ^ 0.5
        End If

    End Sub
End Class
