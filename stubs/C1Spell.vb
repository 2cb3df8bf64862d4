' Stand-in for the C1Spell spelling checker (C1.Win.C1Spell), which is not served: only the members
' EmailForm and its designer use. It holds no dictionary, so text comes back as it was given and
' CancelSpelling stays False.
Namespace Global.C1.Win.C1Spell

    Public Enum BadWordDialogEnum
        C1BadWordPanel
    End Enum

    Public Class SpellDialogProperties
        Public Font As Font
        Public Location As Point
        Public Title As String
    End Class

    Public Class C1Spell
        Inherits System.ComponentModel.Component

        Public CustomDictFiles As String()
        Public DialogChangedWord As String
        Public ReadOnly DialogProp As New SpellDialogProperties
        Public HelpBtnVisible As Boolean
        Public IgnoreWithNumbers As Boolean
        Public IntegerTag As Integer
        Public MainDictFile As String
        Public OptionBtnVisible As Boolean
        Public Tag As Object
        Public UnderlineColor As Color
        Public ReadOnly CancelSpelling As Boolean

        Public Function CheckString(ByVal text As String, ByVal dialog As BadWordDialogEnum) As String
            Return text
        End Function

        Public Sub CheckTyping(ByVal box As TextBoxBase)
        End Sub
    End Class

End Namespace
