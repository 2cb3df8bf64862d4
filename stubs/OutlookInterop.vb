' Stand-in for the Outlook interop assembly (Microsoft.Office.Interop.Outlook), which is not served:
' the types EmailForm.DoSendOutlookEmail names, with only the members it calls. Below them, a plain
' stand-in for Outlook itself (a host program, not rebuilt): CreateObject("Outlook.Application")
' makes Application here, and Display, where Outlook would open the message for the user, appends
' the message as given to outlook.log in the working folder.
Namespace Global.Microsoft.Office.Interop.Outlook

    Public Enum OlDefaultFolders
        olFolderOutbox
        olFolderSentMail
    End Enum

    Public Enum OlItemType
        olMailItem
    End Enum

    Public Enum OlInspectorClose
        olSave
    End Enum

    Public Interface MAPIFolder
    End Interface

    Public Interface Attachments
        Function Add(ByVal source As Object) As Object
    End Interface

    Public Interface _NameSpace
        Sub Logon(ByVal profile As Object, ByVal password As Object, ByVal showDialog As Object, ByVal newSession As Object)
        Function GetDefaultFolder(ByVal folder As OlDefaultFolders) As MAPIFolder
        Sub Logoff()
    End Interface

    Public Interface _MailItem
        ReadOnly Property Attachments As Attachments
        Property [To] As String
        Property Subject As String
        Property HTMLBody As String
        Property SaveSentMessageFolder As MAPIFolder
        Sub Close(ByVal saveMode As OlInspectorClose)
        Sub Save()
        Sub Display()
    End Interface

    <System.Runtime.InteropServices.ProgId("Outlook.Application")>
    Public Class Application
        Public Function GetNamespace(ByVal type As String) As _NameSpace
            Return New MapiSession()
        End Function

        Public Function CreateItem(ByVal itemType As OlItemType) As _MailItem
            Return New MailItem()
        End Function
    End Class

    Public Class MapiSession
        Implements _NameSpace

        Public Sub Logon(ByVal profile As Object, ByVal password As Object, ByVal showDialog As Object, ByVal newSession As Object) Implements _NameSpace.Logon
        End Sub

        Public Function GetDefaultFolder(ByVal folder As OlDefaultFolders) As MAPIFolder Implements _NameSpace.GetDefaultFolder
            ' Gives Nothing for every folder, unlike Outlook, which returns the profile's default
            ' Outbox or Sent Items folder; any SaveSentMessageFolder set from it is Nothing here.
            Return Nothing
        End Function

        Public Sub Logoff() Implements _NameSpace.Logoff
        End Sub
    End Class

    Public Class AttachmentList
        Implements Attachments

        Public ReadOnly Names As New List(Of String)

        Public Function Add(ByVal source As Object) As Object Implements Attachments.Add
            Names.Add(CStr(source))
            ' Returns the path passed in, where Outlook returns the new Attachment object.
            Return source
        End Function
    End Class

    Public Class MailItem
        Implements _MailItem

        Private ReadOnly attached As New AttachmentList()

        Public ReadOnly Property Attachments As Attachments Implements _MailItem.Attachments
            Get
                Return attached
            End Get
        End Property

        Public Property [To] As String Implements _MailItem.To
        Public Property Subject As String Implements _MailItem.Subject
        Public Property HTMLBody As String Implements _MailItem.HTMLBody
        Public Property SaveSentMessageFolder As MAPIFolder Implements _MailItem.SaveSentMessageFolder

        Public Sub Close(ByVal saveMode As OlInspectorClose) Implements _MailItem.Close
        End Sub

        ''' <summary>
        ''' Does nothing, whereas Outlook saves the item, putting a new message in Drafts.
        ''' </summary>
        Public Sub Save() Implements _MailItem.Save
        End Sub

        Public Sub Display() Implements _MailItem.Display
            IO.File.AppendAllText("outlook.log", "To: " & [To] & vbLf & "Subject: " & Subject & vbLf &
                "Attachments: " & String.Join("; ", attached.Names) & vbLf & HTMLBody & vbLf)
        End Sub
    End Class

End Namespace
