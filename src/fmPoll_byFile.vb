' Returns the lines of the text file named in tbFile as a string array, skipping blank lines and
' lines starting with ";". The browse button only fills tbFile through a file dialog, and
' GetPCList reads whatever path the box holds.
Imports System.Collections.Specialized
Imports System.IO

Public Class fmPoll_byFile

    Private  Sub bnPollByFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnPollByFile.Click

        OpenFileDialog1.FileName = tbFile.Text
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then tbFile.Text = OpenFileDialog1.FileName

    End Sub

    Public Overrides Function GetPCList() As String()

        Dim PCList() As String = {}
        Dim PCCollection As New StringCollection
        ' A missing file, or an exception while reading, leaves the empty array to be returned.
        Try
            If File.Exists(tbFile.Text) Then
                Dim fs As StreamReader = File.OpenText(tbFile.Text)
                While fs.Peek > -1
                    Dim PC As String = fs.ReadLine()
                    ' Lines are kept untrimmed, so whitespace-only lines and duplicates pass
                    ' through.
                    If PC <> "" And Not PC.StartsWith(";") Then PCCollection.Add(PC)
                End While
                fs.Close()
            End If
            If PCCollection.Count > 0 Then
                ReDim PCList(PCCollection.Count - 1)
                PCCollection.CopyTo(PCList, 0)
            End If


        Catch
        End Try
        Return PCList

    End Function

End Class
