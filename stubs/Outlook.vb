' Stand-in for Outlook, a host program that can't be had here: the application object that
' CreateObject("Outlook.Application") makes and the mail item members the program calls. Send puts
' the message, with a copy of each attachment, into a folder of its own in the outbox that the
' environment variable RENDATO_OUTBOX names (the temp folder's "outbox" without it).
Imports System.IO
Imports System.Runtime.InteropServices

<ComVisible(True), ProgId("Outlook.Application")>
Public Class OutlookApplication

    Public Function CreateItem(ByVal itemType As Integer) As OutlookMailItem
        Return New OutlookMailItem()
    End Function

End Class

Public Class OutlookMailItem

    Public Property Subject As String = ""
    Public Property [To] As String = ""
    Public Property CC As String = ""
    Public Property HTMLBody As String = ""
    Public ReadOnly Property Attachments As New OutlookAttachments()

    Public Sub Send()
        Dim outbox As String = Environment.GetEnvironmentVariable("RENDATO_OUTBOX")
        If String.IsNullOrEmpty(outbox) Then outbox = Path.Combine(Path.GetTempPath(), "outbox")
        Dim folder As String = Path.Combine(outbox, DateTime.Now.ToString("yyyyMMdd-HHmmss-fff"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "message.eml"),
                          "To: " & [To] & vbCrLf & "CC: " & CC & vbCrLf & "Subject: " & Subject & vbCrLf &
                          "Content-Type: text/html; charset=utf-8" & vbCrLf & vbCrLf & HTMLBody)
        For Each source As String In Attachments.Files
            File.Copy(source, Path.Combine(folder, source.Split("\"c, "/"c).Last()))
        Next
    End Sub

End Class

Public Class OutlookAttachments

    Friend ReadOnly Files As New List(Of String)

    Public Sub Add(ByVal source As String)
        Files.Add(source)
    End Sub

End Class
