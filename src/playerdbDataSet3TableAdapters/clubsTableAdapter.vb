Namespace playerdbDataSet3TableAdapters

    '''<summary>
    '''Reads the clubs table through the same connection setting as playersTableAdapter.
    '''</summary>
    Public Class clubsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Set to True by the constructor, so by default each Fill replaces the table's rows
        ''' instead of appending to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As playerdbDataSet3.clubsDataTable) As Integer
            ' A new connection is made for each call from the playerdbConnectionStringFin setting.
            ' MySqlDataAdapter.Fill opens and closes it itself, and Using disposes it even if the
            ' query throws.
            Using connection As New Global.MySql.Data.MySqlClient.MySqlConnection(My.MySettings.Default.playerdbConnectionStringFin)
                Dim adapter As New Global.MySql.Data.MySqlClient.MySqlDataAdapter("SELECT `club_ID`, `clubName` FROM `clubs`", connection)
                If (Me.ClearBeforeFill = true) Then
                    dataTable.Clear
                End If
                ' Returns the number of rows loaded. If ClearBeforeFill has been set to False,
                ' these rows are added after the ones already in the table.
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
