''' <summary>
''' Prints one image of the digital folder: the caller sets XrPictureBox1.Image, which fills the
''' page keeping its proportions.
''' </summary>
Public Class rptPrintImage

End Class
