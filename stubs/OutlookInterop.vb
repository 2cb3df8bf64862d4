' Stand-in for the Outlook interop assembly (Microsoft.Office.Interop.Outlook), which is not served:
' the types EmailForm.DoSendOutlookEmail names, with only the members it calls. Nothing implements
' them; without Outlook, SendOutlookEmail returns InitializationFailed before they are reached.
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

End Namespace
