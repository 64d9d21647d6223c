' Stand-in for the strategy's signal server, which can't be had here. The strategy's lots come from the text file
' Strategy.txt beside the program, read anew at each call so that it may be edited while the program runs: one
' line a symbol, "SYMBOL,LOTS" (for example "TXF,2"; a negative number is a short position). A symbol that the
' file lacks, or a missing file, has no position.
Public Class StrategySignal
    Public Function GetLots(Symbol As String) As Integer
        Dim FilePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Strategy.txt")
        If Not File.Exists(FilePath) Then Return 0
        For Each Line As String In File.ReadAllLines(FilePath)
            Dim Parts As String() = Line.Split(","c)
            If Parts.Length = 2 AndAlso Parts(0).Trim() = Symbol Then Return Integer.Parse(Parts(1).Trim())
        Next
        Return 0
    End Function
End Class
