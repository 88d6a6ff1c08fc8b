''' <summary>
''' Form whose first control is the PictureBox showing Form2's chosen image.
''' </summary>
Public Class FImagen

End Class
