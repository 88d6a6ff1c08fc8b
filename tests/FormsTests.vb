''' <summary>
''' Tests through the program's own forms, the default instances that Sub Main opens.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new FormsTests for each test and calls Dispose after it, so forms closed there
    ''' come back as new default instances in the next test.
    ''' </summary>
    Private ReadOnly Formas As Global.VbTest.My.MyProject.MyForms = Global.VbTest.My.MyProject.Forms

    ''' <summary>
    ''' The cast holds only while the PictureBox stays FImagen's first control; a control added
    ''' ahead of it breaks every image assertion.
    ''' </summary>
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
        ' 3 × 250.5 = 751.5, and 10 percent of that is 75.15, leaving 751.5 − 75.15 = 676.35 as
        ' the total.
        f.Button1.PerformClick()
        Assert.Equal("75.15", f.Tdescpesos.Text)
        Assert.Equal("676.35", f.Ttotal.Text)
    End Sub

    <Fact>
    Sub EachImprimirPutsOneJobOnTheChosenPrinterAndCancelPutsNone()
        Dim f = Formas.Form2
        f.Show()
        ' Closes the dialogs as a user would: picks Impresora and OK in the print dialog (Cancel when
        ' Impresora is Nothing), then closes the preview.
        Dim Impresora As String = Nothing
        ' The timer ticks on the UI thread inside the modal dialog's message loop, so every 300 ms
        ' it acts as the user would.
        Dim Usuario As New Timer With {.Interval = 300}
        AddHandler Usuario.Tick,
            Sub()
                For Each d As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If d Is f.PrintPreviewDialog1 Then
                        d.Close()
                    ElseIf d.AcceptButton IsNot Nothing Then
                        If Impresora IsNot Nothing Then d.Controls(0).Controls.OfType(Of ComboBox)().Single().SelectedItem = Impresora
                        ' Call is needed because a Visual Basic statement cannot begin with an
                        ' If(...) expression.
                        Call If(Impresora Is Nothing, d.CancelButton, d.AcceptButton).PerformClick()
                    End If
                Next
            End Sub
        Usuario.Start()
        ' The loop reuses the outer Impresora, so the timer's lambda sees the current printer, and
        ' the last pass, Nothing, cancels.
        For Each Impresora In {"PDF2", "PDF", Nothing}
            Dim Antes = Trabajos()
            f.BImprimir.PerformClick()
            ' Except leaves only the ids that appeared during this print.
            Dim Nuevos = Trabajos().Except(Antes)
            ' Ids are the printer name plus a hyphen, so "PDF-" does not match a "PDF2-" job.
            If Impresora Is Nothing Then Assert.Empty(Nuevos) Else Assert.StartsWith(Impresora & "-", Assert.Single(Nuevos))
        Next
        Usuario.Dispose()
    End Sub

    <Fact>
    Sub ThePageHoldsTheShownImage58HundredthsOfAnInchWide()
        Dim f = Formas.Form2
        f.Show()
        f.ComboBox1.Text = "D:\Tmp\Media\190x106.jpg"
        f.BMostrar.PerformClick()
        Dim Vista As New Printing.PreviewPrintController()
        f.PrintDocument1.PrintController = Vista
        f.PrintDocument1.Print()
        Dim Pagina = CType(Vista.GetPreviewPageInfo()(0).Image, Bitmap)
        ' The box around the page's coloured pixels, a pixel a hundredth of an inch.
        Dim Caja = Rectangle.Empty
        For x = 0 To Pagina.Width - 1
            For y = 0 To Pagina.Height - 1
                ' Brightness below 0.9 counts as ink, which ignores the white page.
                If Pagina.GetPixel(x, y).GetBrightness() < 0.9 Then
                    ' The first hit starts the box, because a union with the empty rectangle would
                    ' stretch it to the origin.
                    Caja = If(Caja.IsEmpty, New Rectangle(x, y, 1, 1), Rectangle.Union(Caja, New Rectangle(x, y, 1, 1)))
                End If
            Next
        Next
        ' The height keeps the 190×106 ratio: 58 × 106 / 190 = 32.36, so Int gives 32.
        Assert.Equal(New Rectangle(0, 5, 58, Int(58 * 106 / 190)), Caja)
    End Sub

    ''' <summary>
    ''' The ids of the jobs the stand-in printer holds or has done (CUPS keeps the last 500).
    ''' </summary>
    Private Function Trabajos() As String()
        Dim Consulta = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Lista = Consulta.StandardOutput.ReadToEnd()
        Consulta.WaitForExit()
        ' Each lpstat line starts with the job id, followed by a space.
        Return Lista.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(Linea) Linea.Split(" "c)(0)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because disposing a form removes it from OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
    End Sub

End Class
