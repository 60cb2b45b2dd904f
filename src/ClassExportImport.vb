' Backs up and restores the application-data folder used by the game as a zip archive. ZipBackup
' names each archive by year-month-day without zero padding. UnZipBackup extracts a chosen archive
' back into that folder.
Imports System.IO
Imports System.IO.Compression


Public Class ClassExportImport
    Public Sub ZipBackup()

        Dim ZipName As String = "\JollyHangman1_" & Now.Year.ToString() & "-" & Now.Month.ToString() & "-" & Now.Day.ToString() & ".zip"

        Dim BackupPath As String = FrmOptions.sBackupPath
        Dim startPath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "") & "\JollyHangman\"

        ' An existing archive with today's name stops the backup, so at most one archive is made
        ' per day.
        Dim ZipFileExists As Boolean = File.Exists(BackupPath & ZipName)

        If ZipFileExists = False Then
            ZipFile.CreateFromDirectory(startPath, BackupPath & ZipName, CompressionLevel.Optimal, False)
        Else
            Exit Sub
        End If

    End Sub

    Public Sub UnZipBackup()

        Dim zipPath As String = FrmOptions.sRecoveryPath
        Dim extractPath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "") & "\JollyHangman\"

        Using archive As ZipArchive = ZipFile.Open(zipPath, ZipArchiveMode.Read)
            archive.ExtractToDirectory(extractPath)
        End Using

    End Sub


End Class
