Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AktivitetsTilskudPeriodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.AlderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alder' in table 'AktivitetsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.AlderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AldersGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.AldersGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AldersGruppe' in table 'AktivitetsTilskudPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.AldersGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndmeldteMaaneder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.IndmeldteMaanederColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndmeldteMaaneder' in table 'AktivitetsTilskudPeriode' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.IndmeldteMaanederColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalOpkrævninger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.AntalOpkrævningerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalOpkrævninger' in table 'AktivitetsTilskudPeriode' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.AntalOpkrævningerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalAktiviteter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.AntalAktiviteterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalAktiviteter' in table 'AktivitetsTilskudPeriode' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.AntalAktiviteterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AktivitetNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.AktivitetNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AktivitetNavn' in table 'AktivitetsTilskudPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.AktivitetNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNummerNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNummerNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNavnNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemIndmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemIndmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemIndmeldDatoNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemIndmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemUdmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemUdmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemUdmeldDatoNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemUdmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemAdresseNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemAdresseNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemStednavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemStednavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemStednavnNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemStednavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemFodselsDatoNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemFodselsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemFodselsDatoNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemFodselsDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemCPRNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemCPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemCPRNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemCPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetByNull()
            Me(Me.tableAktivitetsTilskudPeriode.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableAktivitetsTilskudPeriode.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemPostnrNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.MedlemPostnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemPostnrNull()
            Me(Me.tableAktivitetsTilskudPeriode.MedlemPostnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlderNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.AlderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlderNull()
            Me(Me.tableAktivitetsTilskudPeriode.AlderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAldersGruppeNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.AldersGruppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAldersGruppeNull()
            Me(Me.tableAktivitetsTilskudPeriode.AldersGruppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndmeldteMaanederNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.IndmeldteMaanederColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndmeldteMaanederNull()
            Me(Me.tableAktivitetsTilskudPeriode.IndmeldteMaanederColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalOpkrævningerNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.AntalOpkrævningerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalOpkrævningerNull()
            Me(Me.tableAktivitetsTilskudPeriode.AntalOpkrævningerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalAktiviteterNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.AntalAktiviteterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalAktiviteterNull()
            Me(Me.tableAktivitetsTilskudPeriode.AntalAktiviteterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAktivitetNavnNull() As Boolean
            Return Me.IsNull(Me.tableAktivitetsTilskudPeriode.AktivitetNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAktivitetNavnNull()
            Me(Me.tableAktivitetsTilskudPeriode.AktivitetNavnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AktivitetsTilskudDatoRow
        Inherits Global.System.Data.DataRow

        Private tableAktivitetsTilskudDato As AktivitetsTilskudDatoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAktivitetsTilskudDato = CType(Me.Table, AktivitetsTilskudDatoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemNummer() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemNummerColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNummer' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAktivitetsTilskudDato.MedlemNummerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemNavn() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemNavnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNavn' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.MedlemNavnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemIndmeldDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemIndmeldDatoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIndmeldDato' in table 'AktivitetsTilskudDato' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAktivitetsTilskudDato.MedlemIndmeldDatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemUdmeldDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemUdmeldDatoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemUdmeldDato' in table 'AktivitetsTilskudDato' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAktivitetsTilskudDato.MedlemUdmeldDatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemAdresse() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemAdresseColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemAdresse' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.MedlemAdresseColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemStednavn() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemStednavnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemStednavn' in table 'AktivitetsTilskudDato' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.MedlemStednavnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemFodselsDato() As Date
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemFodselsDatoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemFodselsDato' in table 'AktivitetsTilskudDato' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAktivitetsTilskudDato.MedlemFodselsDatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemCPR() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemCPRColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemCPR' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.MedlemCPRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property By() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.ByColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.ByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property MedlemPostnr() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.MedlemPostnrColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemPostnr' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.MedlemPostnrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Alder() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.AlderColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alder' in table 'AktivitetsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAktivitetsTilskudDato.AlderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property AldersGruppe() As String
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.AldersGruppeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AldersGruppe' in table 'AktivitetsTilskudDato' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAktivitetsTilskudDato.AldersGruppeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property IndmeldteMaaneder() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAktivitetsTilskudDato.IndmeldteMaanederColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndmeldteMaaneder' in table 'AktivitetsTilskudDato' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAktivitetsTilskudDato.IndmeldteMaanederColumn) = value
            End Set
        End Property

    End Class
    
End Class
