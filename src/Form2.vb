' Lets the user pick one of five fixed image paths, shows the chosen image in a PictureBox placed
' inside FImagen, and prints it. Form2_Load fills the list and shows the first image.
' BMostrar_Click reloads the selected file, sets the size mode and stores the image's
' height-to-width ratio in Proporcion. A click on BImprimir also runs BMostrar_Click, which
' refreshes the image and Proporcion that PrintPage reads to draw a single page.
Imports System.Drawing.Printing

Public Class Form2

    Dim VentanaImagen As New PictureBox()
    ''' <summary>
    ''' Height divided by width of the current image. Only BMostrar_Click sets it, and the print
    ''' page reads it.
    ''' </summary>
    Dim Proporcion As Double

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("D:\Tmp\Media\100x100.jpg")
        ComboBox1.Items.Add("D:\Tmp\Media\200x200.jpg")
        ComboBox1.Items.Add("D:\Tmp\Media\100x50.jpg")
        ComboBox1.Items.Add("D:\Tmp\Media\190x106.jpg")
        ComboBox1.Items.Add("D:\Tmp\Media\400x200.jpg")
        ComboBox1.Text = ComboBox1.Items.Item(0)
        ' A missing file makes Image.FromFile throw here, during load.
        VentanaImagen.Image = Image.FromFile(ComboBox1.Text)
        VentanaImagen.Height = 200
        VentanaImagen.Width = 200
        VentanaImagen.Top = 15
        VentanaImagen.Left = 20
        VentanaImagen.Dock = DockStyle.Fill
        FImagen.Controls.Add(VentanaImagen)
        FImagen.Show()
        RBStretch.Checked = True
    End Sub

    Private Sub BMostrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BMostrar.Click, BImprimir.Click
        Dim Anterior As Image = VentanaImagen.Image
        VentanaImagen.Image = Image.FromFile(ComboBox1.Text)
        ' The new image is assigned before the old one is disposed, so the PictureBox never holds
        ' a disposed image. Disposing also releases the file, which Image.FromFile keeps open.
        Anterior.Dispose()

        If RBStretch.Checked = True Then
            VentanaImagen.SizeMode = PictureBoxSizeMode.StretchImage
        Else
            VentanaImagen.SizeMode = PictureBoxSizeMode.Zoom
        End If

        ' For the 190x106 file, 106/190 ≈ 0.558, so H = 58 × 0.558 ≈ 32.4.
        Proporcion = (VentanaImagen.Image.Height / VentanaImagen.Image.Width)

        Dim W As Double = 58
        Dim H As Double = W * Proporcion

        VentanaImagen.Height = H
        VentanaImagen.Width = W

    End Sub

    Private Sub BImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BImprimir.Click
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        ' Cancelling stops here, before any preview or printing.
        If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        PrintPreviewDialog1.Document = PrintDocument1

        PrintPreviewDialog1.ShowDialog()

        ' The preview leaves its own controller on the document (seen under Mono): without this Print()
        ' only renders another preview and no job reaches the printer.
        PrintDocument1.PrintController = New StandardPrintController()
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim W As Double = 58
        ' Keeps the 58-wide box and the image's aspect ratio, as on screen.
        Dim H As Double = W * Proporcion
        Dim Y As Double = 5
        Dim X As Double = 0

        e.Graphics.DrawImage(VentanaImagen.Image, New RectangleF(X, Y, W, H))

        ' The image fits on one page.
        e.HasMorePages = False
    End Sub

End Class
