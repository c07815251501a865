''' <summary>
''' On load, fills RVStrukBelanja through FormMenuUtama.TampilStrukBelanja, using the order number
''' in that form's txtnoorder.
''' </summary>
Public Class FormStrukBelanja
    Private Sub FormStrukBelanja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormMenuUtama.TampilStrukBelanja(RVStrukBelanja, FormMenuUtama.txtnoorder.Text)
    End Sub
End Class
