Option Strict Off
Option Explicit On

'''<summary>
'''The invoice draft editor's dataset: its Posteringer table is the one of dsKasseKladdeFakturaKladder.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dsKasseKladdeFakturaKladdeEdit
    Inherits dsKasseKladdeFakturaKladder
End Class

Namespace dsKasseKladdeFakturaKladdeEditTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class PosteringerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Posteringer"
            tableMapping.ColumnMappings.Add("PosteringIdent", "PosteringIdent")
            tableMapping.ColumnMappings.Add("ArsRegnskab", "ArsRegnskab")
            tableMapping.ColumnMappings.Add("Konto", "Konto")
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("KreditorIdent", "KreditorIdent")
            tableMapping.ColumnMappings.Add("AftaleIdent", "AftaleIdent")
            tableMapping.ColumnMappings.Add("HestIdent", "HestIdent")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("KortPosteringText", "KortPosteringText")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("MomsKonto", "MomsKonto")
            tableMapping.ColumnMappings.Add("MomsAfregningsDato", "MomsAfregningsDato")
            tableMapping.ColumnMappings.Add("Flag", "Flag")
            tableMapping.ColumnMappings.Add("BetalerMedlemIdent", "BetalerMedlemIdent")
            tableMapping.ColumnMappings.Add("Kredit", "Kredit")
            tableMapping.ColumnMappings.Add("Debet", "Debet")
            tableMapping.ColumnMappings.Add("KreditMoms", "KreditMoms")
            tableMapping.ColumnMappings.Add("DebetMoms", "DebetMoms")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, MomsKonto, MomsAfregningsDato, Flag, BetalerMedlemIdent, Kredit, Debet, KreditMoms, DebetMoms"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM Posteringer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (PosteringType = 'L') AND ([BogførDato] IS NULL) AND ((MedlemIdent = @MedlemIdent) OR (BetalerMedlemIdent = @MedlemIdent)) AND"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"(ArsRegnskab IN (SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE (AfdelingID = @AfdelingID)))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY PosteringIdent"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdeFakturaKladdeEdit.PosteringerDataTable, ByVal MedlemIdent As Integer, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MedlemIdent,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AfdelingID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _posteringerTableAdapter As PosteringerTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property PosteringerTableAdapter() As PosteringerTableAdapter
            Get
                Return Me._posteringerTableAdapter
            End Get
            Set
                Me._posteringerTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
