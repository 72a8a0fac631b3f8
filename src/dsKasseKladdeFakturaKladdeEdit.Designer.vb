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

    Partial Public Class PosteringerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, ArsRegnskab, Konto, MedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, BilagNummer, [BogførDato], PeriodeFra, PeriodeTil, KortPosteringText, LangPosteringText, MomsKonto, MomsAfregningsDato, Flag, BetalerMedlemIdent, Kredit, Debet, KreditMoms, DebetMoms FROM Posteringer WHERE (PosteringType = 'L') AND ([BogførDato] IS NULL) AND ((MedlemIdent = @MedlemIdent) OR (BetalerMedlemIdent = @MedlemIdent)) AND (ArsRegnskab IN (SELECT ArsRegnskabIdent FROM ArsRegnskab WHERE (AfdelingID = @AfdelingID))) ORDER BY PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdeFakturaKladdeEdit.PosteringerDataTable, ByVal MedlemIdent As Integer, ByVal AfdelingID As Integer) As Integer
            Return Me.FillBy(dataTable, MedlemIdent, AfdelingID)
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
