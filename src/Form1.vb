Public Class Form1

    ''' <summary>
    ''' Computes the discount in pesos (Tcan × Tpu × Tdes / 100) and the total (Tcan × Tpu less that
    ''' discount). Val reads an empty field as 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Descuento As Double = Val(Tcan.Text) * Val(Tpu.Text) * Val(Tdes.Text) / 100

        Tdescpesos.Text = Descuento
        Ttotal.Text = Val(Tcan.Text) * Val(Tpu.Text) - Descuento
    End Sub
End Class
