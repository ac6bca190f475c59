''' <summary>A client as the main window lists it.</summary>
Public Class CClient
    ''' <summary>The filing types, in the order of the client screen's filing type combo.</summary>
    Public Shared aFilingType() As String = {"Monthly", "Quarterly Without Prepayment", "Quarterly With Prepayment", _
                                             "Fiscal Year Ended June 30", "Calendar Year", "Pending"}

    Public CLIENT_ID As String
    Public BUSINESS_NAME As String
    ''' <summary>"YES" while the client has only its master location, else "NO".</summary>
    Public IS_SINGLE As String
End Class
