''' <summary>
''' Asks for the article text and storage location of an article number that is not in the article
''' file (Form1.TB_ANr_Validated). OK and Cancel close it with their DialogResult.
''' </summary>
Public Class FormInputTextLagerort

End Class
