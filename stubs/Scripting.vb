' Stand-in for the Windows Scripting Runtime's FileSystemObject, which is COM and not here:
' only the members the program calls (OpenTextFile for reading, and the stream's Read and
' Close).
' CreateObject("Scripting.FileSystemObject") finds it by its ProgId.
Namespace Global.Scripting

    <System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ''' <summary>Opens a text file for reading (IOMode 1, ForReading).</summary>
        Public Function OpenTextFile(ByVal FileName As String, Optional ByVal IOMode As Integer = 1) As TextStream
            Return New TextStream(System.IO.File.ReadAllText(FileName))
        End Function

    End Class

    Public Class TextStream
        Private ReadOnly text As String
        Private position As Integer

        Friend Sub New(ByVal text As String)
            Me.text = text
        End Sub

        ''' <summary>Reads the next Characters characters, fewer at the end of the file.</summary>
        Public Function Read(ByVal Characters As Integer) As String
            Read = text.Substring(position, Math.Min(Characters, text.Length - position))
            position += Read.Length
        End Function

        ''' <summary>Closes the stream; the text was read whole at open, so no file is held.</summary>
        Public Sub Close()
        End Sub
    End Class

End Namespace
