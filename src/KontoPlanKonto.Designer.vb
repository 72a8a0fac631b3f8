'''<summary>
'''Chart of accounts of one fiscal year: its KontoPlan table is RDF0001DataSet's, beside the
'''fixed-account roles and the tree nodes (KontoPlan rows read one parent at a time).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class KontoPlanKonto
    Inherits RDF0001DataSet
    
    Private tableFastKontoOpsatning As FastKontoOpsatningDataTable
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "KontoPlanKonto"
        Me.tableFastKontoOpsatning = New FastKontoOpsatningDataTable()
        MyBase.Tables.Add(Me.tableFastKontoOpsatning)
    End Sub
    
    Public ReadOnly Property FastKontoOpsatning() As FastKontoOpsatningDataTable
        Get
            Return Me.tableFastKontoOpsatning
        End Get
    End Property
    
    Public Class FastKontoOpsatningDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("FastKontoOpsatning")
            Me.Columns.Add("FastKontoNavn", GetType(String))
            Me.Columns.Add("KontoNummer", GetType(Integer))
            Me.Columns.Add("KontoNavn", GetType(String))
        End Sub
    End Class
    
    Public Class KontoPlanNodesDataTable
        Inherits RDF0001DataSet.KontoPlanDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "KontoPlanNodes"
        End Sub
        
        Public Function NewKontoPlanNodesRow() As KontoPlanNodesRow
            Return CType(Me.NewRow,KontoPlanNodesRow)
        End Function
        
        Public Sub AddKontoPlanNodesRow(ByVal row As KontoPlanNodesRow)
            Me.Rows.Add(row)
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KontoPlanNodesDataTable()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KontoPlanNodesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KontoPlanNodesRow)
        End Function
    End Class
    
    Public Class KontoPlanNodesRow
        Inherits RDF0001DataSet.KontoPlanRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class

Namespace KontoPlanKontoTableAdapters
    
    '''<summary>
    '''All columns of a year's KontoPlan rows; an insert reads the row back for its new KontoPlanIdent.
    '''</summary>
    Partial Public Class KontoPlanTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Const columns As String = "KontoPlanIdent, Parent, NodeLevel, ArsRegnskab, KontoIdent, GruppeKonto, SamleKonto, DriftFinans, KontoNummer, KontoNavn, BudgetKredit, PrimoSaldo, AutoAfloftMoms, KreditDebet, Modpostering"
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT " & columns & " FROM KontoPlan WHERE (ArsRegnskab = @ArsRegnskab)", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [KontoPlan] WHERE ([KontoPlanIdent] = @Original_KontoPlanIdent)", Me.Connection)
            adapter.DeleteCommand.Parameters.Add("@Original_KontoPlanIdent", Global.System.Data.SqlDbType.Int, 0, "KontoPlanIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [KontoPlan] ([Parent], [NodeLevel], [ArsRegnskab], [KontoIdent], [GruppeKonto], [SamleKonto], [DriftFinans], [KontoNummer], [KontoNavn], [BudgetKredit], [PrimoSaldo], [AutoAfloftMoms], [KreditDebet], [Modpostering]) VALUES (@Parent, @NodeLevel, @ArsRegnskab, @KontoIdent, @GruppeKonto, @SamleKonto, @DriftFinans, @KontoNummer, @KontoNavn, @BudgetKredit, @PrimoSaldo, @AutoAfloftMoms, @KreditDebet, @Modpostering);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT " & columns & " FROM KontoPlan WHERE (KontoPlanIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [KontoPlan] SET [Parent] = @Parent, [NodeLevel] = @NodeLevel, [ArsRegnskab] = @ArsRegnskab, [KontoIdent] = @KontoIdent, [GruppeKonto] = @GruppeKonto, [SamleKonto] = @SamleKonto, [DriftFinans] = @DriftFinans, [KontoNummer] = @KontoNummer, [KontoNavn] = @KontoNavn, [BudgetKredit] = @BudgetKredit, [PrimoSaldo] = @PrimoSaldo, [AutoAfloftMoms] = @AutoAfloftMoms, [KreditDebet] = @KreditDebet, [Modpostering] = @Modpostering WHERE ([KontoPlanIdent] = @Original_KontoPlanIdent)", Me.Connection)
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                command.Parameters.Add("@Parent", Global.System.Data.SqlDbType.Int, 0, "Parent")
                command.Parameters.Add("@NodeLevel", Global.System.Data.SqlDbType.SmallInt, 0, "NodeLevel")
                command.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
                command.Parameters.Add("@KontoIdent", Global.System.Data.SqlDbType.Int, 0, "KontoIdent")
                command.Parameters.Add("@GruppeKonto", Global.System.Data.SqlDbType.Int, 0, "GruppeKonto")
                command.Parameters.Add("@SamleKonto", Global.System.Data.SqlDbType.Int, 0, "SamleKonto")
                command.Parameters.Add("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 0, "DriftFinans")
                command.Parameters.Add("@KontoNummer", Global.System.Data.SqlDbType.Int, 0, "KontoNummer")
                command.Parameters.Add("@KontoNavn", Global.System.Data.SqlDbType.NVarChar, 0, "KontoNavn")
                command.Parameters.Add("@BudgetKredit", Global.System.Data.SqlDbType.Money, 0, "BudgetKredit")
                command.Parameters.Add("@PrimoSaldo", Global.System.Data.SqlDbType.Money, 0, "PrimoSaldo")
                command.Parameters.Add("@AutoAfloftMoms", Global.System.Data.SqlDbType.Bit, 0, "AutoAfloftMoms")
                command.Parameters.Add("@KreditDebet", Global.System.Data.SqlDbType.SmallInt, 0, "KreditDebet")
                command.Parameters.Add("@Modpostering", Global.System.Data.SqlDbType.Int, 0, "Modpostering")
            Next
            adapter.UpdateCommand.Parameters.Add("@Original_KontoPlanIdent", Global.System.Data.SqlDbType.Int, 0, "KontoPlanIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As RDF0001DataSet.KontoPlanDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As RDF0001DataSet.KontoPlanDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''The year's fixed-account roles, each with the name and number of the account that fills it.
    '''</summary>
    Partial Public Class FastKontoOpsatningTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlanFastKonto.FastKontoNavn, KontoPlan.KontoNummer, KontoPlan.KontoNavn FROM KontoPlanFastKontoOpsatning INNER JOIN KontoPlanFastKonto ON KontoPlanFastKonto.FastKontoID = KontoPlanFastKontoOpsatning.FastKonto LEFT OUTER JOIN KontoPlan ON KontoPlan.KontoIdent = KontoPlanFastKontoOpsatning.KontoIdent AND KontoPlan.ArsRegnskab = KontoPlanFastKontoOpsatning.ArsRegnskab AND KontoPlan.DriftFinans <> 0 WHERE (KontoPlanFastKontoOpsatning.ArsRegnskab = @ArsRegnskab) ORDER BY KontoPlanFastKontoOpsatning.FastKonto", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanKonto.FastKontoOpsatningDataTable, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, ArsRegnskab)
        End Function
    End Class
    
    '''<summary>
    '''The KontoPlan rows under one parent node (0: the top of the tree) in a year, by account number.
    '''</summary>
    Partial Public Class KontoPlanNodesTableAdapter
        Inherits InitAdapterBase
        
        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Const columns As String = "KontoPlanIdent, Parent, NodeLevel, ArsRegnskab, KontoIdent, DriftFinans, KontoNummer, KontoNavn, AutoAfloftMoms, KreditDebet, Modpostering"
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT " & columns & " FROM KontoPlan WHERE (Parent = @Parent) AND (ArsRegnskab = @ArsRegnskab) ORDER BY KontoNummer", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@Parent", Global.System.Data.SqlDbType.Int, 4, "Parent")
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4, "ArsRegnskab")
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [KontoPlan] ([Parent], [NodeLevel], [ArsRegnskab], [KontoIdent], [DriftFinans], [KontoNummer], [KontoNavn], [AutoAfloftMoms], [KreditDebet], [Modpostering]) VALUES (@Parent, @NodeLevel, @ArsRegnskab, @KontoIdent, @DriftFinans, @KontoNummer, @KontoNavn, @AutoAfloftMoms, @KreditDebet, @Modpostering);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT " & columns & " FROM KontoPlan WHERE (KontoPlanIdent = SCOPE_IDENTITY())", Me.Connection)
            With adapter.InsertCommand.Parameters
                .Add("@Parent", Global.System.Data.SqlDbType.Int, 0, "Parent")
                .Add("@NodeLevel", Global.System.Data.SqlDbType.SmallInt, 0, "NodeLevel")
                .Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
                .Add("@KontoIdent", Global.System.Data.SqlDbType.Int, 0, "KontoIdent")
                .Add("@DriftFinans", Global.System.Data.SqlDbType.SmallInt, 0, "DriftFinans")
                .Add("@KontoNummer", Global.System.Data.SqlDbType.Int, 0, "KontoNummer")
                .Add("@KontoNavn", Global.System.Data.SqlDbType.NVarChar, 0, "KontoNavn")
                .Add("@AutoAfloftMoms", Global.System.Data.SqlDbType.Bit, 0, "AutoAfloftMoms")
                .Add("@KreditDebet", Global.System.Data.SqlDbType.SmallInt, 0, "KreditDebet")
                .Add("@Modpostering", Global.System.Data.SqlDbType.Int, 0, "Modpostering")
            End With
            Return adapter
        End Function
        
        Public Overloads Overridable Function Fill(ByVal dataTable As KontoPlanKonto.KontoPlanNodesDataTable, ByVal Parent As Integer, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, Parent, ArsRegnskab)
        End Function
        
        Public Overloads Overridable Function Update(ByVal dataTable As KontoPlanKonto.KontoPlanNodesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
End Namespace
