' Stand-in for the VB6 compatibility library's DriveListBox and FileListBox
' (Microsoft.VisualBasic.Compatibility.VB6), which can't be had here: only the members BackForm uses.
Imports System.Text.RegularExpressions

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Lists the machine's drives; Drive is the selected one.</summary>
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each disk As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
                Items.Add(disk.Name)
            Next
            If Items.Count > 0 Then SelectedIndex = 0
        End Sub

        ''' <summary>Setting it selects the drive whose name starts with the value's first character;
        ''' an unavailable drive raises an error.</summary>
        Public Property Drive As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(ByVal value As String)
                For Each name As String In Items
                    If name.StartsWith(Strings.Left(value, 1), StringComparison.OrdinalIgnoreCase) Then
                        SelectedItem = name
                        Return
                    End If
                Next
                Throw New System.IO.IOException("Device unavailable: " & value)
            End Set
        End Property
    End Class

    ''' <summary>Lists the names of the files in Path that match Pattern (wildcards joined by ";",
    ''' matched without regard to letter case); the selected name is Text.</summary>
    Public Class FileListBox
        Inherits ListBox

        Private folder As String = ""
        Private wildcards As String = "*.*"

        Public Property Path As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Refresh()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return wildcards
            End Get
            Set(ByVal value As String)
                wildcards = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Items.Clear()
            If folder <> "" AndAlso System.IO.Directory.Exists(folder) Then
                For Each file As String In System.IO.Directory.GetFiles(folder)
                    Dim name As String = file.Substring(file.LastIndexOfAny({"\"c, "/"c}) + 1)
                    For Each wildcard As String In wildcards.Split(";"c)
                        Dim rule As String = "^" & Regex.Escape(wildcard.Trim()).Replace("\*", ".*").Replace("\?", ".") & "$"
                        If Regex.IsMatch(name, rule, RegexOptions.IgnoreCase) Then
                            Items.Add(name)
                            Exit For
                        End If
                    Next
                Next
            End If
            MyBase.Refresh()
        End Sub
    End Class

End Namespace
