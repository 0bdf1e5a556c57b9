''' <summary>
''' Typed data set for the players grid; its columns follow playersTableAdapter's mappings.
''' </summary>
Partial Public Class playerdbDataSet2
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Adds the players table at construction; the players property looks it up by the name
    ''' "players" that playersDataTable gives itself, so it returns Nothing for a data set that
    ''' lacks a table of that name.
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(New playersDataTable())
    End Sub

    Public ReadOnly Property players() As playersDataTable
        Get
            Return CType(Me.Tables("players"), playersDataTable)
        End Get
    End Property

    Partial Public Class playersDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' The column order runs from player_ID to playerNumber. wage is held as a String while
        ''' player_ID and playerNumber are Integer, which matches the text and the whole numbers
        ''' that RegisterPlayerForm passes to Insert.
        ''' </summary>
        Public Sub New()
            MyBase.New("players")
            Me.Columns.Add("player_ID", GetType(Integer))
            Me.Columns.Add("firstName", GetType(String))
            Me.Columns.Add("surname", GetType(String))
            Me.Columns.Add("position", GetType(String))
            Me.Columns.Add("wage", GetType(String))
            Me.Columns.Add("dateOfBirth", GetType(Date))
            Me.Columns.Add("playerNumber", GetType(Integer))
        End Sub
    End Class
End Class
