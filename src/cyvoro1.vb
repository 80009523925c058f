''' <summary>
''' The calendar DataSet: occasions, prayer times of the reference city, the cities with their
''' minute differences, and the phone list.
''' </summary>
Partial Public Class cyvoro1
    Inherits DataSet

    ''' <summary>
    ''' Each table is made once with the DataSet, and the properties below return these same
    ''' instances, so a fill through a property lands in the DataSet's Tables.
    ''' </summary>
    Private ReadOnly tableTaghvim As New TaghvimDataTable
    Private ReadOnly tableAzan As New AzanDataTable
    Private ReadOnly tablec_DeferentOghat As New c_DeferentOghatDataTable
    Private ReadOnly tabletell_list As New tell_listDataTable

    ''' <summary>
    ''' Registering the four tables makes them reachable by name through Tables as well as through
    ''' the typed properties.
    ''' </summary>
    Public Sub New()
        Me.DataSetName = "cyvoro1"
        Me.Tables.Add(tableTaghvim)
        Me.Tables.Add(tableAzan)
        Me.Tables.Add(tablec_DeferentOghat)
        Me.Tables.Add(tabletell_list)
    End Sub

    Public ReadOnly Property Taghvim() As TaghvimDataTable
        Get
            Return tableTaghvim
        End Get
    End Property

    Public ReadOnly Property Azan() As AzanDataTable
        Get
            Return tableAzan
        End Get
    End Property

    Public ReadOnly Property c_DeferentOghat() As c_DeferentOghatDataTable
        Get
            Return tablec_DeferentOghat
        End Get
    End Property

    Public ReadOnly Property tell_list() As tell_listDataTable
        Get
            Return tabletell_list
        End Get
    End Property

    ''' <summary>
    ''' Column 2 is the occasion's text; date_key is month then day, two digits each.
    ''' </summary>
    Public Class TaghvimDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Taghvim")
            ' add_columns gives untyped String columns in this order, and code reading by index
            ' relies on that order: column 2 is monasebat.
            add_columns(Me, "ID", "date_key", "monasebat", "calendar")
        End Sub
    End Class

    ''' <summary>
    ''' Columns 1 to 4 are dawn, sunrise, noon and sunset of the reference city, "H:MM" or "HH:MM".
    ''' </summary>
    Public Class AzanDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Azan")
            ' Column 5 is month and 6 is day; the times stay text, as stored.
            add_columns(Me, "ID", "sobh", "toloo", "zohr", "maqreb", "month", "day")
        End Sub
    End Class

    Public Class c_DeferentOghatDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("c_DeferentOghat")
            add_columns(Me, "ID", "city_name", "diffrent")
        End Sub
    End Class

    Public Class tell_listDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("tell_list")
            add_columns(Me, "ID", "name", "tell")
        End Sub
    End Class
End Class

Namespace cyvoro1TableAdapters
    Public Class TaghvimTableAdapter
        Inherits table_adapter

        Public Function fillby_name_date(ByVal dataTable As cyvoro1.TaghvimDataTable, ByVal date_key As String, ByVal calendar As String) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "cyvoro1", "SELECT * FROM Taghvim WHERE date_key = @p0 AND calendar = @p1 ORDER BY ID", date_key, calendar)
        End Function
    End Class

    Public Class AzanTableAdapter
        Inherits table_adapter

        Public Function Fillby_m_d(ByVal dataTable As cyvoro1.AzanDataTable, ByVal day As String, ByVal month As String) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "cyvoro1", "SELECT * FROM Azan WHERE day = @p0 AND month = @p1", day, month)
        End Function
    End Class

    Public Class c_DeferentOghatTableAdapter
        Inherits table_adapter

        ''' <summary>
        ''' The whole city list, in ID order.
        ''' </summary>
        Public Function Fill(ByVal dataTable As cyvoro1.c_DeferentOghatDataTable) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "cyvoro1", "SELECT * FROM c_DeferentOghat ORDER BY ID")
        End Function

        Public Function city_name(ByVal id As Integer) As String
            ' An ID with no row gives ExecuteScalar's Nothing, which comes back as Nothing.
            Return sqlite_data.scalar("cyvoro1", "SELECT city_name FROM c_DeferentOghat WHERE ID = @p0", id)
        End Function

        ''' <summary>
        ''' The minutes by which the city's prayer times differ from the reference city's.
        ''' </summary>
        Public Function diffrent(ByVal id As Integer) As Integer
            ' An ID with no row gives Nothing, which converts to 0, so there is no shift; a NULL
            ' diffrent comes back as DBNull and fails the conversion.
            Return sqlite_data.scalar("cyvoro1", "SELECT diffrent FROM c_DeferentOghat WHERE ID = @p0", id)
        End Function
    End Class

    Public Class tell_listTableAdapter
        Inherits table_adapter

        ''' <summary>
        ''' The phone list in ID order, filled when tell_list_form loads.
        ''' </summary>
        Public Function Fill(ByVal dataTable As cyvoro1.tell_listDataTable) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "cyvoro1", "SELECT * FROM tell_list ORDER BY ID")
        End Function
    End Class
End Namespace
