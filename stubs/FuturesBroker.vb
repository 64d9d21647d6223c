' Stand-in for the futures broker's order API, a server that can't be had here. It runs in the program's own
' process: a login by user name, the account's net position per symbol, and orders that fill at once and move
' that position. Nothing is kept once the program ends.
Public Class FuturesBroker
    Private ReadOnly Positions As New Dictionary(Of String, Integer)

    ''' <summary>Refuses an empty user name.</summary>
    Public Function Login(UserName As String) As Boolean
        Return Not String.IsNullOrWhiteSpace(UserName)
    End Function

    ''' <summary>The account's net lots in the symbol: long above zero, short below.</summary>
    Public Function GetPosition(Symbol As String) As Integer
        Dim Lots As Integer
        Positions.TryGetValue(Symbol, Lots)
        Return Lots
    End Function

    ''' <summary>Fills the whole order at once, at any order type, and moves the position by its lots.</summary>
    Public Sub SendOrder(Symbol As String, Buy As Boolean, Lots As Integer, OrderType As String)
        Positions(Symbol) = GetPosition(Symbol) + If(Buy, Lots, -Lots)
    End Sub
End Class
