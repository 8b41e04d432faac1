''' <summary>
''' Stand-in for the Windows COM class Scripting.FileSystemObject, which this machine lacks.
''' CreateObject("Scripting.FileSystemObject") finds it by its ProgId. It holds only what the
''' program calls: CreateTextFile, and WriteLine, WriteBlankLines and Close of the text stream
''' that gives, writing a real text file: UTF-8 with no byte-order mark, CR LF line ends.
''' </summary>
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    Public Function CreateTextFile(ByVal FileName As String, ByVal Overwrite As Boolean) As TextStream
        Dim rezim = If(Overwrite, IO.FileMode.Create, IO.FileMode.CreateNew)
        Return New TextStream(New IO.StreamWriter(New IO.FileStream(FileName, rezim), New System.Text.UTF8Encoding(False)) With {.NewLine = vbCrLf})
    End Function
End Class

Public Class TextStream
    Private ReadOnly Zapis As IO.StreamWriter

    Friend Sub New(ByVal zapis As IO.StreamWriter)
        Me.Zapis = zapis
    End Sub

    Public Sub WriteLine(ByVal Text As String)
        Zapis.WriteLine(Text)
    End Sub

    Public Sub WriteBlankLines(ByVal Lines As Integer)
        For radek As Integer = 1 To Lines
            Zapis.WriteLine()
        Next
    End Sub

    Public Sub Close()
        Zapis.Close()
    End Sub
End Class
