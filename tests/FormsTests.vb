''' <summary>
''' Tests through the program's own forms, the default instances that Sub Main opens.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    Private ReadOnly Formas As Global.VbTest.My.MyProject.MyForms = Global.VbTest.My.MyProject.Forms

    Private Function Imagen() As PictureBox
        Return CType(Formas.FImagen.Controls(0), PictureBox)
    End Function

    <Fact>
    Sub Form2LoadsFivePathsAndShowsTheFirstImageInFImagen()
        Formas.Form2.Show()
        Assert.Equal(5, Formas.Form2.ComboBox1.Items.Count)
        Assert.True(Formas.FImagen.Visible)
        Assert.Equal(New Size(100, 100), Imagen().Image.Size)
    End Sub

    <Fact>
    Sub MostrarShowsTheChosenImageZoomedOrStretched()
        Dim f = Formas.Form2
        f.Show()
        f.ComboBox1.Text = "D:\Tmp\Media\190x106.jpg"
        f.RBZoom.Checked = True
        f.BMostrar.PerformClick()
        Assert.Equal(New Size(190, 106), Imagen().Image.Size)
        Assert.Equal(PictureBoxSizeMode.Zoom, Imagen().SizeMode)
        f.RBStretch.Checked = True
        f.BMostrar.PerformClick()
        Assert.Equal(PictureBoxSizeMode.StretchImage, Imagen().SizeMode)
    End Sub

    <Fact>
    Sub Button1ComputesTheDiscountAndTheTotal()
        Dim f = Formas.Form1
        f.Show()
        f.Tcan.Text = "3"
        f.Tpu.Text = "250.5"
        f.Tdes.Text = "10"
        f.Button1.PerformClick()
        Assert.Equal("75.15", f.Tdescpesos.Text)
        Assert.Equal("676.35", f.Ttotal.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
    End Sub

End Class
