''' <summary>
''' A word tile of the sentence puzzle; PanelAcak sets the word in Label1.
''' </summary>
Public Class AcakKata

End Class
