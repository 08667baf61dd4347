' Stand-in for the Outlook host program (the "Outlook.Application" COM server), reached late bound
' with CreateObject("Outlook.Application"). CreateItem(0) gives a mail item; Send and Display write
' the message as a .eml file into the folder named by ORDERS_OUTLOOK_DIR, else "outlook-sent"
' under the current folder. As Outlook does, Send refuses a message with no recipient.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net.Mail
Imports System.Runtime.InteropServices

Namespace OutlookStandIn

    <ProgId("Outlook.Application")>
    Public Class Application
        ''' <summary>Item type 0 (olMailItem) gives a new mail item.</summary>
        Public Function CreateItem(ByVal itemType As Integer) As Object
            If itemType <> 0 Then Throw New ArgumentException("Only mail items (0) can be created.")
            Return New MailItem()
        End Function
    End Class

    Public Class MailItem
        ''' <summary>Recipients, separated by ";" or ",".</summary>
        Public Property [To] As String = ""
        Public Property CC As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public Property HTMLBody As String = ""
        Public ReadOnly Property Attachments As New Attachments()

        ''' <summary>Writes the message as a .eml file; with no recipient it is refused.</summary>
        Public Sub Send()
            If (If([To], "") & If(CC, "")).Trim(" "c, ";"c, ","c) = "" Then Throw New InvalidOperationException("The message has no recipient.")
            Write(False)
        End Sub

        ''' <summary>Writes the message as a .eml file marked unsent (X-Unsent: 1), as a draft shown to the user.</summary>
        Public Sub Display(Optional ByVal modal As Object = Nothing)
            Write(True)
        End Sub

        Private Sub Write(ByVal draft As Boolean)
            Dim folder As String = Environment.GetEnvironmentVariable("ORDERS_OUTLOOK_DIR")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(Directory.GetCurrentDirectory(), "outlook-sent")
            Directory.CreateDirectory(folder)
            Using msg As New MailMessage()
                msg.From = New MailAddress("outlook@localhost")
                AddAddresses(msg.To, [To])
                AddAddresses(msg.CC, CC)
                msg.Subject = Subject
                If HTMLBody <> "" AndAlso Body <> "" Then
                    ' Plain text first and HTML last, so mail readers prefer the HTML.
                    msg.Body = Body
                    msg.AlternateViews.Add(AlternateView.CreateAlternateViewFromString(HTMLBody, Nothing, "text/html"))
                ElseIf HTMLBody <> "" Then
                    msg.Body = HTMLBody
                    msg.IsBodyHtml = True
                Else
                    msg.Body = Body
                End If
                For Each file As String In Attachments.Files
                    msg.Attachments.Add(New Attachment(file))
                Next
                If draft Then msg.Headers.Add("X-Unsent", "1")
                Using client As New SmtpClient()
                    client.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
                    client.PickupDirectoryLocation = Path.GetFullPath(folder)
                    client.Send(msg)
                End Using
            End Using
        End Sub

        Private Shared Sub AddAddresses(ByVal list As MailAddressCollection, ByVal addresses As String)
            For Each a As String In If(addresses, "").Split(";"c, ","c)
                If a.Trim() <> "" Then list.Add(a.Trim())
            Next
        End Sub
    End Class

    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)()

        Public ReadOnly Property Count As Integer
            Get
                Return Files.Count
            End Get
        End Property

        ''' <summary>Attaches the file at source (a Windows "\" path works on Linux too).</summary>
        Public Function Add(ByVal source As Object, Optional ByVal type As Object = Nothing, Optional ByVal position As Object = Nothing, Optional ByVal displayName As Object = Nothing) As Object
            Dim file As String = CStr(source)
            If Path.DirectorySeparatorChar = "/"c Then file = file.Replace("\"c, "/"c)
            If Not System.IO.File.Exists(file) Then Throw New FileNotFoundException("Cannot find the attachment.", file)
            Files.Add(file)
            Return file
        End Function
    End Class

End Namespace
