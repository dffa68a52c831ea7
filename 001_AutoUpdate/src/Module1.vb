Imports System.IO

''' <summary>
''' Line-based text file helpers; the updater calls the truncate helper and then the append helper,
''' in that order, so the version file holds exactly one line.
''' </summary>
Module Module1

    Public model As String

    Function ReadTextFile(ByVal filePath As String, ByVal lineNumber As Integer) As String
        Using S As StreamReader = New StreamReader(filePath)
            Dim line As String
            Dim _index As Integer

            For _index = 1 To lineNumber - 1
                line = S.ReadLine()
                If line Is Nothing Then
                    line = " "
                End If
            Next
            line = S.ReadLine()

            Return line
        End Using

    End Function

    ''' <summary>
    ''' Counts lines up to the first empty line or end of file, since a Nothing from ReadLine equals
    ''' "", and returns the count as text; a missing file shows a message and returns "0".
    ''' </summary>
    Function CounterlineTextFile(ByVal File_Path As String) As String
        Dim counterline As String = 0
        If File.Exists(File_Path) = True Then
            Dim file As New System.IO.StreamReader(File_Path)
            Dim text As String
            Do
                text = file.ReadLine
                If text = "" Then Exit Do
                    counterline = counterline + 1
            Loop
            file.Close()
        Else
            MsgBox(" Error: Setting file not found")
        End If
        Return counterline
    End Function
    Friend Sub doWriteLine(ByVal File_Path As String, ByVal text As String)
        Using sw As StreamWriter = File.AppendText(File_Path)
            sw.WriteLine(text)
            sw.Close()
    End Using
    End Sub
    Friend Sub doClearText(ByVal File_Path As String)
        If File.Exists(File_Path) Then
            ' A StreamWriter opened without append empties the file.
            Dim file As New System.IO.StreamWriter(File_Path)
            file.Write("")
            file.Close()
        End If
    End Sub
End Module
