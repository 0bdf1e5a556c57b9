''' <summary>
''' Typed data set behind the club drop-down of StartFrm.
''' </summary>
Partial Public Class playerdbDataSet3
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Adds the clubs table at construction; the clubs property finds it by the name "clubs", so
    ''' both names must stay the same.
    ''' </summary>
    Public Sub New()
        Me.Tables.Add(New clubsDataTable())
    End Sub

    Public ReadOnly Property clubs() As clubsDataTable
        Get
            Return CType(Me.Tables("clubs"), clubsDataTable)
        End Get
    End Property

    Partial Public Class clubsDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' An Integer key and the club name, the two columns that clubsTableAdapter.Fill selects.
        ''' </summary>
        Public Sub New()
            MyBase.New("clubs")
            Me.Columns.Add("club_ID", GetType(Integer))
            Me.Columns.Add("clubName", GetType(String))
        End Sub
    End Class
End Class
