Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AktivitetsTilskudDatoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalOpkrævninger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudDato.AntalOpkrævningerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalOpkrævninger' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudDato.AntalOpkrævningerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalAktiviteter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudDato.AntalAktiviteterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalAktiviteter' in table 'AktivitetsTilskudDato' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudDato.AntalAktiviteterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktivitetNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudDato.AktivitetNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AktivitetNavn' in table 'AktivitetsTilskudDato' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudDato.AktivitetNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNummerNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNummerNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNavnNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemIndmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemIndmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemIndmeldDatoNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemIndmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemUdmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemUdmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemUdmeldDatoNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemUdmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemAdresseNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemStednavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemStednavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemStednavnNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemStednavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemFodselsDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemFodselsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemFodselsDatoNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemFodselsDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemCPRNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemCPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemCPRNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemCPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetByNull()
            Me(Me.tableAktivitetsTilskudDato.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableAktivitetsTilskudDato.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemPostnrNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.MedlemPostnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemPostnrNull()
            Me(Me.tableAktivitetsTilskudDato.MedlemPostnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlderNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.AlderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlderNull()
            Me(Me.tableAktivitetsTilskudDato.AlderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAldersGruppeNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.AldersGruppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAldersGruppeNull()
            Me(Me.tableAktivitetsTilskudDato.AldersGruppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndmeldteMaanederNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.IndmeldteMaanederColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndmeldteMaanederNull()
            Me(Me.tableAktivitetsTilskudDato.IndmeldteMaanederColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalOpkrævningerNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.AntalOpkrævningerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalOpkrævningerNull()
            Me(Me.tableAktivitetsTilskudDato.AntalOpkrævningerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalAktiviteterNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.AntalAktiviteterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalAktiviteterNull()
            Me(Me.tableAktivitetsTilskudDato.AntalAktiviteterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAktivitetNavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudDato.AktivitetNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAktivitetNavnNull()
            Me(Me.tableAktivitetsTilskudDato.AktivitetNavnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SpecialForbundPeriodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecialForbundPeriode As SpecialForbundPeriodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecialForbundPeriode = CType(Me.Table,SpecialForbundPeriodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNummer' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNavn' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemIndmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemIndmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIndmeldDato' in table 'SpecialForbundPeriode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemIndmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemUdmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemUdmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemUdmeldDato' in table 'SpecialForbundPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemUdmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemAdresse' in table 'SpecialForbundPeriode' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemStednavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemStednavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemStednavn' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemStednavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemFodselsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemFodselsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemFodselsDato' in table 'SpecialForbundPeriode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemFodselsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemCPR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemCPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemCPR' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemCPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property By() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemPostnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.MedlemPostnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemPostnr' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.MedlemPostnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.AlderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alder' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.AlderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AldersGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.AldersGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AldersGruppe' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.AldersGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndmeldteMaaneder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.IndmeldteMaanederColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndmeldteMaaneder' in table 'SpecialForbundPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.IndmeldteMaanederColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalOpkrævninger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.AntalOpkrævningerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalOpkrævninger' in table 'SpecialForbundPeriode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.AntalOpkrævningerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalAktiviteter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.AntalAktiviteterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalAktiviteter' in table 'SpecialForbundPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.AntalAktiviteterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktivitetNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.AktivitetNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AktivitetNavn' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.AktivitetNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Køn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialForbundPeriode.KønColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Køn' in table 'SpecialForbundPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialForbundPeriode.KønColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
