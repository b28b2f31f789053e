Imports Npgsql

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class RubricaLannobexDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "RubricaLannobexDataSet"
        Me.Tables.Add(New AnagraficaDataTable())
        Me.Tables.Add(New ContattoDataTable())
        Me.Tables.Add(New AziendeContattiDataTable())
        Me.Tables.Add(New PermessiDataTable())
        Me.Tables.Add(New CategoriaDataTable())
        Me.Tables.Add(New SottoCategoriaDataTable())
        Me.Tables.Add(New TipoPreferenzialeDataTable())
        Me.Relations.Add("FK_Cliente_Contatto", Me.Anagrafica.Columns("ID"), Me.Contatto.Columns("IDCliente"))
    End Sub

    Public ReadOnly Property Anagrafica() As AnagraficaDataTable
        Get
            Return CType(Me.Tables("Anagrafica"), AnagraficaDataTable)
        End Get
    End Property

    Public ReadOnly Property Contatto() As ContattoDataTable
        Get
            Return CType(Me.Tables("Contatto"), ContattoDataTable)
        End Get
    End Property

    Public ReadOnly Property AziendeContatti() As AziendeContattiDataTable
        Get
            Return CType(Me.Tables("AziendeContatti"), AziendeContattiDataTable)
        End Get
    End Property

    Public ReadOnly Property Permessi() As PermessiDataTable
        Get
            Return CType(Me.Tables("Permessi"), PermessiDataTable)
        End Get
    End Property

    Public ReadOnly Property Categoria() As CategoriaDataTable
        Get
            Return CType(Me.Tables("Categoria"), CategoriaDataTable)
        End Get
    End Property

    Public ReadOnly Property SottoCategoria() As SottoCategoriaDataTable
        Get
            Return CType(Me.Tables("SottoCategoria"), SottoCategoriaDataTable)
        End Get
    End Property

    Public ReadOnly Property TipoPreferenziale() As TipoPreferenzialeDataTable
        Get
            Return CType(Me.Tables("TipoPreferenziale"), TipoPreferenzialeDataTable)
        End Get
    End Property

    ''' <summary>Adds the key ID, whose new rows get temporary negative values, then the columns:
    ''' those named ID... hold numbers, the others text.</summary>
    Private Shared Sub InitClass(table As DataTable, withKey As Boolean, ParamArray columns As String())
        If withKey Then
            Dim id = table.Columns.Add("ID", GetType(Integer))
            id.AutoIncrement = True
            id.AutoIncrementSeed = -1
            id.AutoIncrementStep = -1
            table.PrimaryKey = New DataColumn() {id}
        End If
        For Each name In columns
            table.Columns.Add(name, If(name.StartsWith("ID"), GetType(Integer), GetType(String)))
        Next
    End Sub

    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Anagrafica")
            InitClass(Me, True, "Nominativo", "Indirizzo", "Indirizzo_1", "CAP", "Localita", "Provincia", "Regione", "Nazione",
                      "Telefono_1", "Telefono_2", "Fax_1", "Fax_2", "Cellulare_1", "Cellulare_2", "Email_1", "Email_2", "WEB", "WEB_2",
                      "Attivita", "Note", "Partita_IVA", "Codice_Fiscale", "Codice_CCIAA", "Rubrica_Originale")
        End Sub
    End Class

    Partial Public Class ContattoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Contatto")
            InitClass(Me, True, "IDCliente", "Nominativo", "Indirizzo", "Indirizzo_1", "CAP", "Localita", "Provincia", "Regione",
                      "Nazione", "Telefono_1", "Cellulare_1", "Cellulare_2", "Fax_1", "Email_1", "Email_2", "Attivita")
        End Sub
    End Class

    Partial Public Class AziendeContattiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AziendeContatti")
            InitClass(Me, False, "IDAzienda", "Azienda", "ID", "Nominativo", "Indirizzo", "Indirizzo_1", "CAP", "Localita", "Provincia",
                      "Regione", "Nazione", "Telefono_1", "Cellulare_1", "Cellulare_2", "Fax_1", "Email_1", "Email_2", "Attivita")
        End Sub
    End Class

    Partial Public Class PermessiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Permessi")
            InitClass(Me, True, "Utente", "Rubrica")
        End Sub
    End Class

    Partial Public Class CategoriaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Categoria")
            InitClass(Me, True, "Descrizione")
        End Sub
    End Class

    Partial Public Class SottoCategoriaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SottoCategoria")
            InitClass(Me, True, "IDCategoria", "Descrizione")
        End Sub
    End Class

    Partial Public Class TipoPreferenzialeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TipoPreferenziale")
            InitClass(Me, True, "Descrizione")
        End Sub
    End Class
End Class

Namespace RubricaLannobexDataSetTableAdapters

    ''' <summary>What every TableAdapter shares: it reads the whole table of its name, and writes
    ''' back the changes with commands built from that table, new rows getting their ID back.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public MustInherit Class RubricaTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _tableName As String
        Private _adapter As NpgsqlDataAdapter

        Protected Sub New(tableName As String)
            MyBase.New()
            Me._tableName = tableName
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean

        Private ReadOnly Property Adapter() As NpgsqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New NpgsqlDataAdapter("SELECT * FROM """ & Me._tableName & """",
                                                        Global.Rubrica.My.MySettings.Default.RubricaLannobexConnectionString)
                End If
                Return Me._adapter
            End Get
        End Property

        Private Function UpdateAdapter() As NpgsqlDataAdapter
            If (Me.Adapter.InsertCommand Is Nothing) Then
                Dim builder As New NpgsqlCommandBuilder(Me.Adapter)
                Dim insert = builder.GetInsertCommand(True).Clone()
                insert.CommandText &= " RETURNING ""ID"""
                insert.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
                Me.Adapter.InsertCommand = insert
            End If
            Return Me.Adapter
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Me.UpdateAdapter().Update(dataTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return Me.UpdateAdapter().Update(dataRows)
        End Function
    End Class

    Partial Public Class AnagraficaTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("Anagrafica")
        End Sub
    End Class

    Partial Public Class ContattoTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("Contatto")
        End Sub
    End Class

    Partial Public Class AziendeContattiTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("AziendeContatti")
        End Sub
    End Class

    Partial Public Class PermessiTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("Permessi")
        End Sub
    End Class

    Partial Public Class CategoriaTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("Categoria")
        End Sub
    End Class

    Partial Public Class SottocategoriaTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("SottoCategoria")
        End Sub
    End Class

    Partial Public Class TipoPreferenzialeTableAdapter
        Inherits RubricaTableAdapter

        Public Sub New()
            MyBase.New("TipoPreferenziale")
        End Sub
    End Class

    ''' <summary>Writes a data set's changes through the adapters it is given: new, then changed rows
    ''' parents first, then deleted rows children first.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate() As Boolean
        Public Property AnagraficaTableAdapter() As AnagraficaTableAdapter
        Public Property ContattoTableAdapter() As ContattoTableAdapter
        Public Property PermessiTableAdapter() As PermessiTableAdapter
        Public Property CategoriaTableAdapter() As CategoriaTableAdapter
        Public Property SottocategoriaTableAdapter() As SottocategoriaTableAdapter
        Public Property TipoPreferenzialeTableAdapter() As TipoPreferenzialeTableAdapter

        Public Overridable Function UpdateAll(dataSet As RubricaLannobexDataSet) As Integer
            Dim tables = (From pair In {Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.AnagraficaTableAdapter, dataSet.Anagrafica),
                                        Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.ContattoTableAdapter, dataSet.Contatto),
                                        Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.PermessiTableAdapter, dataSet.Permessi),
                                        Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.CategoriaTableAdapter, dataSet.Categoria),
                                        Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.SottocategoriaTableAdapter, dataSet.SottoCategoria),
                                        Tuple.Create(Of RubricaTableAdapter, DataTable)(Me.TipoPreferenzialeTableAdapter, dataSet.TipoPreferenziale)}
                          Where pair.Item1 IsNot Nothing).ToArray()
            Dim result = 0
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent}
                For Each pair In tables
                    result += pair.Item1.Update(pair.Item2.Select(Nothing, Nothing, state))
                Next
            Next
            For Each pair In tables.Reverse()
                result += pair.Item1.Update(pair.Item2.Select(Nothing, Nothing, DataViewRowState.Deleted))
            Next
            Return result
        End Function
    End Class
End Namespace
