' Stand-in for Outlook (a host program that is not here): the COM class that
' CreateObject("Outlook.Application") makes, with the one mail item the email
' panel fills. Written from its callers only. Display prints the recipients to
' standard output instead of opening a mail window.
' Compiled into Rubrica, so CreateObject finds the class by its ProgId.

Namespace Global.OutlookStandIn

    <Global.System.Runtime.InteropServices.ComVisible(True)>
    <Global.System.Runtime.InteropServices.ProgId("Outlook.Application")>
    Public Class Application

        ' itemType 0 is a mail item, the only kind the program asks for.
        Public Function CreateItem(itemType As Integer) As Object
            Return New MailItem()
        End Function

    End Class

    <Global.System.Runtime.InteropServices.ComVisible(True)>
    Public Class MailItem

        Public Property [To] As String = ""
        Public Property CC As String = ""
        Public Property BCC As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""

        Public Sub Display()
            Console.Out.WriteLine("To: " & [To])
            Console.Out.WriteLine("CC: " & CC)
            Console.Out.WriteLine("BCC: " & BCC)
            Console.Out.Flush()
        End Sub

    End Class

End Namespace
