' Stand-in for Microsoft Word (a host program, reached over COM on Windows): CreateObject("Word.Application")
' makes this class by its ProgId. Path is the folder of the stand-in winword.exe, which lies beside this assembly;
' Quit has nothing to end, as no Word runs behind this object.
Imports System.Runtime.InteropServices

<ProgId("Word.Application")>
Public Class WordApplication
    Public ReadOnly Property Path As String
        Get
            Return IO.Path.GetDirectoryName(GetType(WordApplication).Assembly.Location)
        End Get
    End Property

    Public Sub Quit()
    End Sub
End Class
