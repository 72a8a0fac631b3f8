Option Strict Off
Option Explicit On

Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaForsendelseRow
        Inherits Global.System.Data.DataRow
        
        Private tableFakturaForsendelse As FakturaForsendelseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.LicensByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensBy' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.LicensByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.SE_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE_Nummer' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.SE_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.FakturaFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaFastTekst' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.FakturaFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BankNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankNavn' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BankNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.RegNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNr' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.RegNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.KontoNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoNr' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.KontoNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeTil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.PeriodeTilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forfaldsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.ForfaldsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forfaldsdato' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.ForfaldsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetalerAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerAdresse' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetalerAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetalerAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerAdresse2' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetalerAdresse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerPostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetalerPostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerPostNr' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetalerPostNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetalerByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerBy' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetalerByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.visBetalerIdentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdent' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.visBetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdentTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.visBetalerIdentTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdentTekst' in table 'FakturaForsendelse' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.visBetalerIdentTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.visBankInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBankInfo' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.visBankInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfoTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.visBankInfoTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBankInfoTekst' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.visBankInfoTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KreditorNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.KreditorNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditorNummer' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.KreditorNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KortNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.KortNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortNummer' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.KortNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetIdMedlemNr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetIdMedlemNrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetIdMedlemNr' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetIdMedlemNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.PBS_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_Nummer' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.PBS_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DelSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.PBS_DelSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DelSystem' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.PBS_DelSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DebitorGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.PBS_DebitorGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DebitorGruppe' in table 'FakturaForsendelse' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.PBS_DebitorGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BankInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankInfo' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BankInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerIdent() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse.BetalerIdentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerIdent' in table 'FakturaForsendelse' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse.BetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriodeFraNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.PeriodeFraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriodeFraNull()
            Me(Me.tableFakturaForsendelse.PeriodeFraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBogførDatoNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.BogførDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBogførDatoNull()
            Me(Me.tableFakturaForsendelse.BogførDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBelobNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.BelobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBelobNull()
            Me(Me.tableFakturaForsendelse.BelobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMomsNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.MomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMomsNull()
            Me(Me.tableFakturaForsendelse.MomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNyderNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.NyderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNyderNull()
            Me(Me.tableFakturaForsendelse.NyderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilagNummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.BilagNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilagNummerNull()
            Me(Me.tableFakturaForsendelse.BilagNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBetalerNrNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.BetalerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBetalerNrNull()
            Me(Me.tableFakturaForsendelse.BetalerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBetalerNavnNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.BetalerNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBetalerNavnNull()
            Me(Me.tableFakturaForsendelse.BetalerNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekstNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.TekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekstNull()
            Me(Me.tableFakturaForsendelse.TekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpkrevningsMetodeNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.OpkrevningsMetodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpkrevningsMetodeNull()
            Me(Me.tableFakturaForsendelse.OpkrevningsMetodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailNull()
            Me(Me.tableFakturaForsendelse.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosteringTypeNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.PosteringTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosteringTypeNull()
            Me(Me.tableFakturaForsendelse.PosteringTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensNavnNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.LicensNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensNavnNull()
            Me(Me.tableFakturaForsendelse.LicensNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.LicensAdresse1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse1Null()
            Me(Me.tableFakturaForsendelse.LicensAdresse1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.LicensAdresse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse2Null()
            Me(Me.tableFakturaForsendelse.LicensAdresse2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensPostNummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse.LicensPostNummerColumn)
        End Function
        
    End Class
    
End Class
