Imports KadGen.WinFormSupport

''' <summary>
''' The File menu and its item flags are all set in the designer part.
''' </summary>
Public Class Form1

End Class
