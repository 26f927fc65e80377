''' <summary>
''' Checks for a newer version by downloading a text file from the configured URL into a folder
''' under the user's application data, comparing it line by line with the stored version, and
''' opening the update form on any mismatch; the downloaded file is removed afterwards.
''' </summary>
Module tools
    Dim tempfolder As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "myPassSave.NET")
    Dim pfad As String = tempfolder & "\version.txt"
    Dim datum As String = My.Computer.Clock.LocalTime.Date

    Sub updatecheck(start As Boolean)

        If (IO.Directory.Exists(tempfolder) = False) Then
            IO.Directory.CreateDirectory(tempfolder)
        End If
        Try
            ' DownloadFile without an overwrite argument fails if the target already exists, so a
            ' leftover file from an earlier check must be deleted first.
            If (IO.File.Exists(pfad) = True) Then
                Kill(pfad)
            End If
            Try
                My.Computer.Network.DownloadFile(My.Settings.url, pfad)
                Dim se As New System.IO.FileStream(pfad, System.IO.FileMode.Open)
                Dim sr As New System.IO.StreamReader(se)
                Dim line As String
                ' Each line is compared on its own, so stored version "1.2" against lines "1.2"
                ' and "1.3" shows the update form once and, when start is False, the no-update
                ' message once.
                While (sr.Peek() <> -1)

                    line = sr.ReadLine
                    If (My.Settings.version <> line) Then

                        frmUpdate.Show()
                    Else
                        If (start = False) Then

                            MsgBox("Kein Update verfügbar", MsgBoxStyle.Information)
                        End If


                    End If
                End While
                sr.Close()
            Catch ex As Exception
                MsgBox("Fehler beim Update: " & ex.Message)
            End Try

            Try
                ' Errors while removing the file are swallowed, so they never reach the outer
                ' error message.
                Kill(pfad)
            Catch ex As Exception
            End Try


        Catch ex As Exception
            MsgBox("Fehler beim Update!", MsgBoxStyle.Critical)
        End Try
    End Sub
End Module
