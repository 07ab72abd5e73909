Imports System
Imports System.IO

Public Class BackupDB
    Private di As DirectoryInfo
    Private dis As DirectoryInfo
    Private BackTableConstantsFile As StreamWriter
    Public Sub New()
        di = New DirectoryInfo("C:\Documents and Settings\" & (Environment.UserName) & "\Application Data")
        ' The folder must exist before the writer below opens a file inside it; this call makes it
        ' if missing and just returns it if present.
        dis = di.CreateSubdirectory("Shopping List Predictor")
        ' This constructor overwrites the file, so each new instance starts it empty.
        BackTableConstantsFile = New StreamWriter("C:\Documents and Settings\" & (Environment.UserName) & "\Application Data\Shopping List Predictor\TableConstants.txt")
    End Sub
    Public Sub BackTableConstants()
        BackTableConstantsFile.WriteLine(My.Application.Info.DirectoryPath)
        ' The writer stays open, so flushing puts the line on disk now.
        BackTableConstantsFile.Flush()
    End Sub
End Class
