' Stand-in for the payment page, which takes the payment for an authentication code. No payment
' can be made from here, so it answers unpaid; only a test's own call may set Paid.
Public Module BillingPage

    Friend Paid As Boolean

    Public Function Pay(ByVal authenticationCode As String) As Boolean
        Return Paid
    End Function
End Module
