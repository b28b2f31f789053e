' Stand-in for Outlook's interop assembly: a new mail's Display prints its To, CC and BCC lines
' to standard output instead of opening Outlook.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Class Application
        Public Function CreateItem(ItemType As OlItemType) As Object
            Return New MailItem()
        End Function
    End Class

    Public Class MailItem
        Public Property [To] As String
        Public Property CC As String
        Public Property BCC As String

        Public Sub Display(Optional Modal As Object = Nothing)
            Console.WriteLine("To: " & [To])
            Console.WriteLine("CC: " & CC)
            Console.WriteLine("BCC: " & BCC)
        End Sub
    End Class

End Namespace
