''' <summary>
''' Rejects a minimum not below the maximum; otherwise copies both values into Form1's bounds, used
''' from its next draw, and closes.
''' </summary>
Public Class Form2
    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        If nudMinNumber.Value > nudMaxNumber.Value Or nudMinNumber.Value = nudMaxNumber.Value Then
            MessageBox.Show("Die Zahlen die eingegeben haben sind nicht gueltig!", "Nicht gueltig!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Form1.upperbound = nudMaxNumber.Value
            Form1.lowerbound = nudMinNumber.Value
            Me.Close()
        End If
    End Sub
End Class
