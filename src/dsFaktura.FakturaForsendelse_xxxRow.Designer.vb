Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaForsendelse_xxxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RegNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.RegNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegNr' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.RegNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KontoNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.KontoNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoNr' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.KontoNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FakturaFastTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.FakturaFastTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FakturaFastTekst' in table 'FakturaForsendelse_xxx' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.FakturaFastTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeTil() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PeriodeTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeTil' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PeriodeTilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerAdresse' in table 'FakturaForsendelse_xxx' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerAdresse2' in table 'FakturaForsendelse_xxx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerAdresse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerPostNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerPostNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerPostNr' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerPostNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerBy' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Forfaldsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.ForfaldsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forfaldsdato' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.ForfaldsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.visBetalerIdentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdent' in table 'FakturaForsendelse_xxx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.visBetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBetalerIdentTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.visBetalerIdentTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBetalerIdentTekst' in table 'FakturaForsendelse_xxx' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.visBetalerIdentTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.visBankInfoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBankInfo' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.visBankInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visBankInfoTekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.visBankInfoTekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visBankInfoTekst' in table 'FakturaForsendelse_xxx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.visBankInfoTekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KreditorNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.KreditorNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KreditorNummer' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.KreditorNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KortNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.KortNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KortNummer' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.KortNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetIdMedlemNr() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetIdMedlemNrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetIdMedlemNr' in table 'FakturaForsendelse_xxx' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetIdMedlemNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PBS_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_Nummer' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PBS_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DelSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PBS_DelSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DelSystem' in table 'FakturaForsendelse_xxx' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PBS_DelSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PBS_DebitorGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PBS_DebitorGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PBS_DebitorGruppe' in table 'FakturaForsendelse_xxx' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PBS_DebitorGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BankInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankInfo' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BankInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerIdent() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerIdentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerIdent' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerIdentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPeriodeFraNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.PeriodeFraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPeriodeFraNull()
            Me(Me.tableFakturaForsendelse_xxx.PeriodeFraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBogførDatoNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.BogførDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBogførDatoNull()
            Me(Me.tableFakturaForsendelse_xxx.BogførDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBelobNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.BelobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBelobNull()
            Me(Me.tableFakturaForsendelse_xxx.BelobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMomsNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.MomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMomsNull()
            Me(Me.tableFakturaForsendelse_xxx.MomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNyderNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.NyderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNyderNull()
            Me(Me.tableFakturaForsendelse_xxx.NyderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilagNummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.BilagNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilagNummerNull()
            Me(Me.tableFakturaForsendelse_xxx.BilagNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBetalerNrNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.BetalerNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBetalerNrNull()
            Me(Me.tableFakturaForsendelse_xxx.BetalerNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBetalerNavnNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.BetalerNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBetalerNavnNull()
            Me(Me.tableFakturaForsendelse_xxx.BetalerNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekstNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.TekstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekstNull()
            Me(Me.tableFakturaForsendelse_xxx.TekstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpkrevningsMetodeNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.OpkrevningsMetodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpkrevningsMetodeNull()
            Me(Me.tableFakturaForsendelse_xxx.OpkrevningsMetodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailNull()
            Me(Me.tableFakturaForsendelse_xxx.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosteringTypeNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.PosteringTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosteringTypeNull()
            Me(Me.tableFakturaForsendelse_xxx.PosteringTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensNavnNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.LicensNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensNavnNull()
            Me(Me.tableFakturaForsendelse_xxx.LicensNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.LicensAdresse1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse1Null()
            Me(Me.tableFakturaForsendelse_xxx.LicensAdresse1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.LicensAdresse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse2Null()
            Me(Me.tableFakturaForsendelse_xxx.LicensAdresse2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensPostNummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.LicensPostNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensPostNummerNull()
            Me(Me.tableFakturaForsendelse_xxx.LicensPostNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensByNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.LicensByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensByNull()
            Me(Me.tableFakturaForsendelse_xxx.LicensByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE_NummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaForsendelse_xxx.SE_NummerColumn)
        End Function
        
    End Class
    
End Class
