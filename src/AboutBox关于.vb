''' <summary>
''' Shows the program name and version; Form1.Language_rs fills LabelVersion's format string.
''' OKButton's DialogResult closes it.
''' </summary>
Public Class AboutBox关于
End Class
