Option Strict Off
Option Explicit On

Partial Public Class dsKasseKladdePosteringEdit
    Public Delegate Sub PosteringerRowChangeEventHandler(ByVal sender As Object, ByVal e As PosteringerRowChangeEvent)

    Public Class PosteringerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of PosteringerRow)

        Public Sub New(ByVal row As PosteringerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Delegate Sub lookupKreditDebetRowChangeEventHandler(ByVal sender As Object, ByVal e As lookupKreditDebetRowChangeEvent)

    Public Class lookupKreditDebetRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of lookupKreditDebetRow)

        Public Sub New(ByVal row As lookupKreditDebetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Delegate Sub DebitorerRowChangeEventHandler(ByVal sender As Object, ByVal e As DebitorerRowChangeEvent)

    Public Class DebitorerRowChangeEvent
        Inherits Global.IxdeRix.RowChangeEvent(Of DebitorerRow)

        Public Sub New(ByVal row As DebitorerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Partial Public Class PosteringerRow
        Inherits Global.System.Data.DataRow

        Private tablePosteringer As PosteringerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePosteringer = CType(Me.Table,PosteringerDataTable)
        End Sub

        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.ArsRegnskabColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.ArsRegnskabColumn) = value
            End Set
        End Property

        Public Property Konto() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.KontoColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.KontoColumn) = value
            End Set
        End Property

        Public Property BilagNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.BilagNummerColumn) = value
            End Set
        End Property

        Public Property TmpBilagNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.TmpBilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TmpBilagNummer' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.TmpBilagNummerColumn) = value
            End Set
        End Property

        Public Property KortPosteringText() As String
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.KortPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortPosteringText' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.KortPosteringTextColumn) = value
            End Set
        End Property

        Public Property Kredit() As Decimal
            Get
                Return CType(Me(Me.tablePosteringer.KreditColumn),Decimal)
            End Get
            Set
                Me(Me.tablePosteringer.KreditColumn) = value
            End Set
        End Property

        Public Property Debet() As Decimal
            Get
                Return CType(Me(Me.tablePosteringer.DebetColumn),Decimal)
            End Get
            Set
                Me(Me.tablePosteringer.DebetColumn) = value
            End Set
        End Property

        Public Property MomsKonto() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.MomsKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsKonto' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.MomsKontoColumn) = value
            End Set
        End Property

        Public Property KreditMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.KreditMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditMoms' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.KreditMomsColumn) = value
            End Set
        End Property

        Public Property DebetMoms() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.DebetMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebetMoms' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.DebetMomsColumn) = value
            End Set
        End Property

        Public Property PeriodeFra() As Date
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.PeriodeFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeFra' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.PeriodeFraColumn) = value
            End Set
        End Property

        Public Property MedlemIdent() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.MedlemIdentColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.MedlemIdentColumn) = value
            End Set
        End Property

        Public Property BetalerMedlemIdent() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.BetalerMedlemIdentColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.BetalerMedlemIdentColumn) = value
            End Set
        End Property

        Public Property KreditorIdent() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.KreditorIdentColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.KreditorIdentColumn) = value
            End Set
        End Property

        Public Property AftaleIdent() As Integer
            Get
                Return CType(Me(Me.tablePosteringer.AftaleIdentColumn),Integer)
            End Get
            Set
                Me(Me.tablePosteringer.AftaleIdentColumn) = value
            End Set
        End Property

        Public Property HestIdent() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.HestIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HestIdent' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.HestIdentColumn) = value
            End Set
        End Property

        Public Property PosteringType() As String
            Get
                Return CType(Me(Me.tablePosteringer.PosteringTypeColumn),String)
            End Get
            Set
                Me(Me.tablePosteringer.PosteringTypeColumn) = value
            End Set
        End Property

        Public Property PeriodeTil() As Date
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.PeriodeTilColumn) = value
            End Set
        End Property

        Public Property LangPosteringText() As String
            Get
                Try
                    Return CType(Me(Me.tablePosteringer.LangPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LangPosteringText' in table 'Posteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePosteringer.LangPosteringTextColumn) = value
            End Set
        End Property

        Public Property Flag() As Short
            Get
                Return CType(Me(Me.tablePosteringer.FlagColumn),Short)
            End Get
            Set
                Me(Me.tablePosteringer.FlagColumn) = value
            End Set
        End Property

        Public Property OpkrevMedie() As Short
            Get
                Return CType(Me(Me.tablePosteringer.OpkrevMedieColumn),Short)
            End Get
            Set
                Me(Me.tablePosteringer.OpkrevMedieColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class lookupKreditDebetDataTable
        Inherits Global.System.Data.TypedTableBase(Of lookupKreditDebetRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "lookupKreditDebet"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    Partial Public Class lookupKreditDebetRow
        Inherits Global.System.Data.DataRow

        Private tablelookupKreditDebet As lookupKreditDebetDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelookupKreditDebet = CType(Me.Table,lookupKreditDebetDataTable)
        End Sub
    End Class

    Partial Public Class DebitorerRow
        Inherits Global.System.Data.DataRow

        Private tableDebitorer As DebitorerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDebitorer = CType(Me.Table,DebitorerDataTable)
        End Sub
    End Class

    Public Class KreditorerDataTable
        Inherits SimpleDataTable

        Public Sub New()
            MyBase.New("Kreditorer", "KreditorIdent", GetType(Integer), "KreditorNummer", GetType(String), "KreditorNavn", GetType(String))
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            Me.New()
        End Sub
    End Class

    Partial Public Class BilagExistsDataTable
        Inherits Global.System.Data.TypedTableBase(Of BilagExistsRow)
        Private columnBilagNummer As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BilagExists"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property BilagNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilagNummer
            End Get
        End Property

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BilagExistsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBilagNummer = MyBase.Columns("BilagNummer")
        End Sub

        Private Sub InitClass()
            Me.columnBilagNummer = New Global.System.Data.DataColumn("BilagNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBilagNummer)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BilagExistsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BilagExistsRow)
        End Function

    End Class

    Partial Public Class BilagExistsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBilagExists = CType(Me.Table,BilagExistsDataTable)
        End Sub
    End Class

    Partial Public Class NU___KontoPlanNummerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "NU___KontoPlanNummer"
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub
    End Class

    Partial Public Class NU____KontoPlanDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "NU____KontoPlan"
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Friend Sub InitVars()
        End Sub
    End Class
End Class

Namespace dsKasseKladdePosteringEditTableAdapters

    Partial Public Class PosteringerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT PosteringIdent, ArsRegnskab, Konto, BilagNummer, TmpBilagNummer, [BogførDato], KortPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, PeriodeFra, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, PeriodeTil, LangPosteringText, MomsAfregningsDato, Flag, OpkrevMedie FROM Posteringer WHERE (TmpBilagNummer = @TmpBilagNummer) ORDER BY PosteringIdent", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@TmpBilagNummer", Global.System.Data.SqlDbType.Int, 4)
            adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [Posteringer] ([ArsRegnskab], [Konto], [BilagNummer], [TmpBilagNummer], [BogførDato], [KortPosteringText], [Kredit], [Debet], [MomsKonto], [KreditMoms], [DebetMoms], [PeriodeFra], [MedlemIdent], [BetalerMedlemIdent], [KreditorIdent], [AftaleIdent], [HestIdent], [PosteringType], [PeriodeTil], [LangPosteringText], [MomsAfregningsDato], [Flag], [OpkrevMedie]) VALUES (@ArsRegnskab, @Konto, @BilagNummer, @TmpBilagNummer, @BogførDato, @KortPosteringText, @Kredit, @Debet, @MomsKonto, @KreditMoms, @DebetMoms, @PeriodeFra, @MedlemIdent, @BetalerMedlemIdent, @KreditorIdent, @AftaleIdent, @HestIdent, @PosteringType, @PeriodeTil, @LangPosteringText, @MomsAfregningsDato, @Flag, @OpkrevMedie); SELECT PosteringIdent, ArsRegnskab, Konto, BilagNummer, TmpBilagNummer, [BogførDato], KortPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, PeriodeFra, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, PeriodeTil, LangPosteringText, MomsAfregningsDato, Flag, OpkrevMedie FROM Posteringer WHERE (PosteringIdent = SCOPE_IDENTITY())", Me.Connection)
            adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [Posteringer] SET [ArsRegnskab] = @ArsRegnskab, [Konto] = @Konto, [BilagNummer] = @BilagNummer, [TmpBilagNummer] = @TmpBilagNummer, [BogførDato] = @BogførDato, [KortPosteringText] = @KortPosteringText, [Kredit] = @Kredit, [Debet] = @Debet, [MomsKonto] = @MomsKonto, [KreditMoms] = @KreditMoms, [DebetMoms] = @DebetMoms, [PeriodeFra] = @PeriodeFra, [MedlemIdent] = @MedlemIdent, [BetalerMedlemIdent] = @BetalerMedlemIdent, [KreditorIdent] = @KreditorIdent, [AftaleIdent] = @AftaleIdent, [HestIdent] = @HestIdent, [PosteringType] = @PosteringType, [PeriodeTil] = @PeriodeTil, [LangPosteringText] = @LangPosteringText, [MomsAfregningsDato] = @MomsAfregningsDato, [Flag] = @Flag, [OpkrevMedie] = @OpkrevMedie WHERE ([PosteringIdent] = @Original_PosteringIdent); SELECT PosteringIdent, ArsRegnskab, Konto, BilagNummer, TmpBilagNummer, [BogførDato], KortPosteringText, Kredit, Debet, MomsKonto, KreditMoms, DebetMoms, PeriodeFra, MedlemIdent, BetalerMedlemIdent, KreditorIdent, AftaleIdent, HestIdent, PosteringType, PeriodeTil, LangPosteringText, MomsAfregningsDato, Flag, OpkrevMedie FROM Posteringer WHERE (PosteringIdent = @Original_PosteringIdent)", Me.Connection)
            For Each command As Global.System.Data.SqlClient.SqlCommand In New Global.System.Data.SqlClient.SqlCommand() {adapter.InsertCommand, adapter.UpdateCommand}
                With command.Parameters
                    .Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 0, "ArsRegnskab")
                    .Add("@Konto", Global.System.Data.SqlDbType.Int, 0, "Konto")
                    .Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 0, "BilagNummer")
                    .Add("@TmpBilagNummer", Global.System.Data.SqlDbType.Int, 0, "TmpBilagNummer")
                    .Add("@BogførDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "BogførDato")
                    .Add("@KortPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "KortPosteringText")
                    .Add("@Kredit", Global.System.Data.SqlDbType.Money, 0, "Kredit")
                    .Add("@Debet", Global.System.Data.SqlDbType.Money, 0, "Debet")
                    .Add("@MomsKonto", Global.System.Data.SqlDbType.Int, 0, "MomsKonto")
                    .Add("@KreditMoms", Global.System.Data.SqlDbType.Money, 0, "KreditMoms")
                    .Add("@DebetMoms", Global.System.Data.SqlDbType.Money, 0, "DebetMoms")
                    .Add("@PeriodeFra", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeFra")
                    .Add("@MedlemIdent", Global.System.Data.SqlDbType.Int, 0, "MedlemIdent")
                    .Add("@BetalerMedlemIdent", Global.System.Data.SqlDbType.Int, 0, "BetalerMedlemIdent")
                    .Add("@KreditorIdent", Global.System.Data.SqlDbType.Int, 0, "KreditorIdent")
                    .Add("@AftaleIdent", Global.System.Data.SqlDbType.Int, 0, "AftaleIdent")
                    .Add("@HestIdent", Global.System.Data.SqlDbType.Int, 0, "HestIdent")
                    .Add("@PosteringType", Global.System.Data.SqlDbType.NVarChar, 0, "PosteringType")
                    .Add("@PeriodeTil", Global.System.Data.SqlDbType.SmallDateTime, 0, "PeriodeTil")
                    .Add("@LangPosteringText", Global.System.Data.SqlDbType.NVarChar, 0, "LangPosteringText")
                    .Add("@MomsAfregningsDato", Global.System.Data.SqlDbType.SmallDateTime, 0, "MomsAfregningsDato")
                    .Add("@Flag", Global.System.Data.SqlDbType.SmallInt, 0, "Flag")
                    .Add("@OpkrevMedie", Global.System.Data.SqlDbType.SmallInt, 0, "OpkrevMedie")
                End With
            Next
            adapter.UpdateCommand.Parameters.Add("@Original_PosteringIdent", Global.System.Data.SqlDbType.Int, 0, "PosteringIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [Posteringer] WHERE ([PosteringIdent] = @Original_PosteringIdent)", Me.Connection)
            adapter.DeleteCommand.Parameters.Add("@Original_PosteringIdent", Global.System.Data.SqlDbType.Int, 0, "PosteringIdent").SourceVersion = Global.System.Data.DataRowVersion.Original
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.PosteringerDataTable, ByVal TmpBilagNummer As Integer) As Integer
            Return Me.FillBy(dataTable, TmpBilagNummer)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As dsKasseKladdePosteringEdit.PosteringerDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    Partial Public Class lookupKreditDebetTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KDident, KreditDebet FROM lookupKreditDebet ORDER BY KDident", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.lookupKreditDebetDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class KreditorerTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KreditorIdent, KreditorNummer, KreditorNavn FROM Kreditorer ORDER BY KreditorNavn", Me.Connection)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.KreditorerDataTable) As Integer
            Return Me.FillBy(dataTable)
        End Function
    End Class

    Partial Public Class BilagExistsTableAdapter
        Inherits InitAdapterBase

        Protected Overrides Function InitAdapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Dim adapter As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT DISTINCT BilagNummer FROM Posteringer WHERE (BilagNummer = @BilagNummer) AND (ArsRegnskab = @ArsRegnskab) AND (PosteringType IN ('P', 'I', 'G', 'U'))", Me.Connection)
            adapter.SelectCommand.Parameters.Add("@BilagNummer", Global.System.Data.SqlDbType.Int, 4)
            adapter.SelectCommand.Parameters.Add("@ArsRegnskab", Global.System.Data.SqlDbType.Int, 4)
            Return adapter
        End Function

        Public Overloads Overridable Function Fill(ByVal dataTable As dsKasseKladdePosteringEdit.BilagExistsDataTable, ByVal BilagNummer As Integer, ByVal ArsRegnskab As Integer) As Integer
            Return Me.FillBy(dataTable, BilagNummer, ArsRegnskab)
        End Function
    End Class
End Namespace
