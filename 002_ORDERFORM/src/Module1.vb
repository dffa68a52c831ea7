' Shared text-file helpers that return a chosen line, count lines, append a line and empty a file,
' plus a public model string field. Every helper except ReadTextFile swallows exceptions, so
' callers get a default or partial result instead of an error.
Option Strict On
Imports System.IO

Module Module1

    Public model As String

    ''' <summary>
    ''' Skips lineNumber - 1 lines and returns the next one, so lineNumber 3 returns the third line;
    ''' past the end ReadLine gives Nothing.
    ''' </summary>
    Function ReadTextFile(ByVal filePath As String, ByVal lineNumber As Integer) As String

        Using read As StreamReader = New StreamReader(filePath)
            Dim i As Integer
            For i = 1 To lineNumber - 1
                If read.ReadLine() Is Nothing Then
                    ReadTextFile = " "
                End If
            Next
            Return read.ReadLine()
        End Using
    End Function

    Public Function CounterlineTextFile(ByVal File_Path As String) As String
        Dim counter As String = CStr(0)
        Dim objReader As StreamReader
        Try
            If System.IO.File.Exists(File_Path) = True Then
                objReader = New StreamReader(File_Path)
                ' At end of file ReadLine gives Nothing, which VB compares equal to an empty
                ' string, so counting stops at the end or at the first blank line: lines a, b,
                ' blank, c give "2".
                Do While objReader.ReadLine <> ""
                    counter = CStr(CDbl(counter) + 1)
                Loop
                objReader.Close()
            Else
                MsgBox(" Error: Setting file not found")
            End If
        Catch ex As Exception
        End Try
        Return counter
    End Function

    Friend Sub doWriteLine(ByVal File_Path As String, ByVal text As String)
        Try
            ' AppendText creates the file if it is absent and adds text plus a line break at the
            ' end.
            Using w As StreamWriter = System.IO.File.AppendText(File_Path)
                w.WriteLine(text)
                w.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Friend Sub doClearText(ByVal File_Path As String)
        Try
            If System.IO.File.Exists(File_Path) = True Then
                ' Opening an existing file this way truncates it to zero length; a missing file is
                ' left absent.
                Dim objWriter As New System.IO.StreamWriter(File_Path)
                objWriter.Write("")
                objWriter.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Module
