' Plain mutable record of one tax category's rate, amounts and reason text.
Option Strict On

Namespace Global.DordaFen

    Friend NotInheritable Class NbrTaxGroup
        Friend Category As String
        ''' <summary>
        ''' Nullable, so a group can have no rate.
        ''' </summary>
        Friend Rate As Decimal?
        Friend Taxable As Decimal
        Friend Tax As Decimal
        Friend ReasonCode As String
        Friend Reason As String
    End Class

End Namespace
