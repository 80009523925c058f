''' <summary>
''' The Quran DataSet: the surah list, the verses with their translations, and the supplications.
''' </summary>
Partial Public Class hadi1
    Inherits DataSet

    Private ReadOnly tablesorah_list As New sorah_listDataTable
    Private ReadOnly tablequran_se As New quran_seDataTable
    Private ReadOnly tabledoa As New doaDataTable

    Public Sub New()
        Me.DataSetName = "hadi1"
        Me.Tables.Add(tablesorah_list)
        Me.Tables.Add(tablequran_se)
        Me.Tables.Add(tabledoa)
    End Sub

    Public ReadOnly Property sorah_list() As sorah_listDataTable
        Get
            Return tablesorah_list
        End Get
    End Property

    Public ReadOnly Property quran_se() As quran_seDataTable
        Get
            Return tablequran_se
        End Get
    End Property

    Public ReadOnly Property doa() As doaDataTable
        Get
            Return tabledoa
        End Get
    End Property

    ''' <summary>
    ''' One row a surah, in surah order: list index + 1 is the surah number.
    ''' </summary>
    Public Class sorah_listDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("sorah_list")
            add_columns(Me, "ID", "soorah_name")
        End Sub
    End Class

    ''' <summary>
    ''' data_loader reads column 3, the verse with diacritics, and the translations in columns 6, 8
    ''' and 10, in ComboBox1's order.
    ''' </summary>
    Public Class quran_seDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("quran_se")
            add_columns(Me, "ID", "soorah_num", "soorah_name", "ayah_text", "simple_ayah_text", "ayah_num", "mean_makarem", "juz", "mean_ansarian", "page", "mean_elahi_qomshei")
        End Sub
    End Class

    Public Class doaDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("doa")
            add_columns(Me, "ID", "title", "doa_text")
        End Sub
    End Class
End Class

Namespace hadi1TableAdapters
    Public Class sorah_listTableAdapter
        Inherits table_adapter

        Public Function Fill(ByVal dataTable As hadi1.sorah_listDataTable) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "hadi1", "SELECT ID, soorah_name FROM sorah_list ORDER BY ID")
        End Function
    End Class

    Public Class quran_seTableAdapter
        Inherits table_adapter

        Public Function FillBy_soorah_num(ByVal dataTable As hadi1.quran_seDataTable, ByVal soorah_num As Integer) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "hadi1", "SELECT * FROM quran_se WHERE soorah_num = @p0 ORDER BY ayah_num", soorah_num)
        End Function

        ''' <summary>
        ''' The verses whose simple text is LIKE the pattern, e.g. "%word%" or "word%".
        ''' </summary>
        Public Function FillBy_search(ByVal dataTable As hadi1.quran_seDataTable, ByVal pattern As String) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "hadi1", "SELECT * FROM quran_se WHERE simple_ayah_text LIKE @p0 ORDER BY ID", pattern)
        End Function
    End Class

    Public Class doaTableAdapter
        Inherits table_adapter

        Public Function Fill(ByVal dataTable As hadi1.doaDataTable) As Integer
            Return sqlite_data.fill(dataTable, ClearBeforeFill, "hadi1", "SELECT ID, title, doa_text FROM doa ORDER BY ID")
        End Function
    End Class
End Namespace
