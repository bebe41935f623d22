''' <summary>
''' One yearly row of the economic-benefit table, with every cell kept as filtered text.
''' </summary>
Public Class EffectivenessDetail
    Public Property Year As String
    Public Property AddedProfit As String
    Public Property AddedTaxation As String
    Public Property EarnForeignExchange As String
    Public Property SavingsTotal As String
End Class
