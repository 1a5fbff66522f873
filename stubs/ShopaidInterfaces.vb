' Stand-in for the contract of the program that loads print formats (Shopaid.Interfaces), which can't
' be had here: only the members that Teldatec implements.
Namespace Shopaid.Interfaces
    Public Interface IBase
        Property Mode() As String
        Property StoreCode() As Integer
        Property RegionCode() As Integer
        Property Status() As String
        Property IsPending() As Boolean
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface

    Public Interface IIndentPrint
        Inherits IBase
        Property FilePath() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
