Option Strict Off
Option Explicit On

Partial Public Class dsKasseKladdePosteringEdit
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BilagExistsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBilagExists As BilagExistsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilagNummerNull() As Boolean
            Return Me.IsNull(Me.tableBilagExists.BilagNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilagNummerNull()
            Me(Me.tableBilagExists.BilagNummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class insPosteringerRow
        Inherits Global.System.Data.DataRow
        
        Private tableinsPosteringer As insPosteringerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinsPosteringer = CType(Me.Table,insPosteringerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosteringIdent() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.PosteringIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.PosteringIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArsRegnskab() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.ArsRegnskabColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.ArsRegnskabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konto() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.KontoColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.KontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemIdent() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.MedlemIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.MedlemIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerMedlemIdent() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.BetalerMedlemIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.BetalerMedlemIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KreditorIdent() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.KreditorIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.KreditorIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AftaleIdent() As Integer
            Get
                Return CType(Me(Me.tableinsPosteringer.AftaleIdentColumn),Integer)
            End Get
            Set
                Me(Me.tableinsPosteringer.AftaleIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HestIdent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.HestIdentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HestIdent' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.HestIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosteringType() As String
            Get
                Return CType(Me(Me.tableinsPosteringer.PosteringTypeColumn),String)
            End Get
            Set
                Me(Me.tableinsPosteringer.PosteringTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BilagNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.BilagNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TmpBilagNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.TmpBilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TmpBilagNummer' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.TmpBilagNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BogførDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.BogførDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BogførDato' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.BogførDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeFra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.PeriodeFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeFra' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.PeriodeFraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeTil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.PeriodeTilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KortPosteringText() As String
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.KortPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortPosteringText' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.KortPosteringTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LangPosteringText() As String
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.LangPosteringTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LangPosteringText' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.LangPosteringTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kredit() As Decimal
            Get
                Return CType(Me(Me.tableinsPosteringer.KreditColumn),Decimal)
            End Get
            Set
                Me(Me.tableinsPosteringer.KreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Debet() As Decimal
            Get
                Return CType(Me(Me.tableinsPosteringer.DebetColumn),Decimal)
            End Get
            Set
                Me(Me.tableinsPosteringer.DebetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MomsKonto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.MomsKontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsKonto' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.MomsKontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KreditMoms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.KreditMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditMoms' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.KreditMomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DebetMoms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.DebetMomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebetMoms' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.DebetMomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MomsAfregningsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.MomsAfregningsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MomsAfregningsDato' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.MomsAfregningsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flag() As Short
            Get
                Return CType(Me(Me.tableinsPosteringer.FlagColumn),Short)
            End Get
            Set
                Me(Me.tableinsPosteringer.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpkrevMedie() As Short
            Get
                Return CType(Me(Me.tableinsPosteringer.OpkrevMedieColumn),Short)
            End Get
            Set
                Me(Me.tableinsPosteringer.OpkrevMedieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property swSpecial() As String
            Get
                Try 
                    Return CType(Me(Me.tableinsPosteringer.swSpecialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'swSpecial' in table 'insPosteringer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinsPosteringer.swSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHestIdentNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.HestIdentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHestIdentNull()
            Me(Me.tableinsPosteringer.HestIdentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilagNummerNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.BilagNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilagNummerNull()
            Me(Me.tableinsPosteringer.BilagNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTmpBilagNummerNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.TmpBilagNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTmpBilagNummerNull()
            Me(Me.tableinsPosteringer.TmpBilagNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBogførDatoNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.BogførDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBogførDatoNull()
            Me(Me.tableinsPosteringer.BogførDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriodeFraNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.PeriodeFraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriodeFraNull()
            Me(Me.tableinsPosteringer.PeriodeFraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriodeTilNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.PeriodeTilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriodeTilNull()
            Me(Me.tableinsPosteringer.PeriodeTilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKortPosteringTextNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.KortPosteringTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKortPosteringTextNull()
            Me(Me.tableinsPosteringer.KortPosteringTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLangPosteringTextNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.LangPosteringTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLangPosteringTextNull()
            Me(Me.tableinsPosteringer.LangPosteringTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMomsKontoNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.MomsKontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMomsKontoNull()
            Me(Me.tableinsPosteringer.MomsKontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKreditMomsNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.KreditMomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKreditMomsNull()
            Me(Me.tableinsPosteringer.KreditMomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDebetMomsNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.DebetMomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDebetMomsNull()
            Me(Me.tableinsPosteringer.DebetMomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMomsAfregningsDatoNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.MomsAfregningsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMomsAfregningsDatoNull()
            Me(Me.tableinsPosteringer.MomsAfregningsDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsswSpecialNull() As Boolean
            Return Me.IsNull(Me.tableinsPosteringer.swSpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetswSpecialNull()
            Me(Me.tableinsPosteringer.swSpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PBS_AdvisRow
        Inherits Global.System.Data.DataRow
        
        Private tablePBS_Advis As PBS_AdvisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePBS_Advis = CType(Me.Table,PBS_AdvisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBSAdvisIdent() As Integer
            Get
                Return CType(Me(Me.tablePBS_Advis.PBSAdvisIdentColumn),Integer)
            End Get
            Set
                Me(Me.tablePBS_Advis.PBSAdvisIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdvisType() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePBS_Advis.AdvisTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdvisType' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.AdvisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeTil() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePBS_Advis.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.PeriodeTilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdvisText() As String
            Get
                Try 
                    Return CType(Me(Me.tablePBS_Advis.AdvisTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdvisText' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.AdvisTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePBS_Advis.KontoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konto' in table 'PBS_Advis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePBS_Advis.KontoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
