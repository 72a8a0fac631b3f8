Option Strict Off
Option Explicit On

Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MedlemsTilskudDatoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemFodselsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemFodselsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemFodselsDato' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemFodselsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemCPR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemCPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemCPR' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemCPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [By]() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemPostnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemPostnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemPostnr' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemPostnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.AlderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alder' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.AlderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AldersGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.AldersGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AldersGruppe' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.AldersGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndmeldteMaaneder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.IndmeldteMaanederColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndmeldteMaaneder' in table 'MedlemsTilskudDato' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.IndmeldteMaanederColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalOpkrævninger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.AntalOpkrævningerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalOpkrævninger' in table 'MedlemsTilskudDato' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.AntalOpkrævningerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalAktiviteter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.AntalAktiviteterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalAktiviteter' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.AntalAktiviteterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNummerNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNummerNull()
            Me(Me.tableMedlemsTilskudDato.MedlemNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNavnNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNavnNull()
            Me(Me.tableMedlemsTilskudDato.MedlemNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemIndmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemIndmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemIndmeldDatoNull()
            Me(Me.tableMedlemsTilskudDato.MedlemIndmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemUdmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemUdmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemUdmeldDatoNull()
            Me(Me.tableMedlemsTilskudDato.MedlemUdmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemAdresseNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemAdresseNull()
            Me(Me.tableMedlemsTilskudDato.MedlemAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemStednavnNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemStednavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemStednavnNull()
            Me(Me.tableMedlemsTilskudDato.MedlemStednavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemFodselsDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemFodselsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemFodselsDatoNull()
            Me(Me.tableMedlemsTilskudDato.MedlemFodselsDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemCPRNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemCPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemCPRNull()
            Me(Me.tableMedlemsTilskudDato.MedlemCPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetByNull()
            Me(Me.tableMedlemsTilskudDato.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableMedlemsTilskudDato.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemPostnrNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.MedlemPostnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemPostnrNull()
            Me(Me.tableMedlemsTilskudDato.MedlemPostnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlderNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.AlderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlderNull()
            Me(Me.tableMedlemsTilskudDato.AlderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAldersGruppeNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.AldersGruppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAldersGruppeNull()
            Me(Me.tableMedlemsTilskudDato.AldersGruppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndmeldteMaanederNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.IndmeldteMaanederColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndmeldteMaanederNull()
            Me(Me.tableMedlemsTilskudDato.IndmeldteMaanederColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalOpkrævningerNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.AntalOpkrævningerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalOpkrævningerNull()
            Me(Me.tableMedlemsTilskudDato.AntalOpkrævningerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalAktiviteterNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudDato.AntalAktiviteterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalAktiviteterNull()
            Me(Me.tableMedlemsTilskudDato.AntalAktiviteterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AktivitetsTilskudPeriodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAktivitetsTilskudPeriode As AktivitetsTilskudPeriodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAktivitetsTilskudPeriode = CType(Me.Table,AktivitetsTilskudPeriodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNummer' in table 'AktivitetsTilskudPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNavn' in table 'AktivitetsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemIndmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemIndmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIndmeldDato' in table 'AktivitetsTilskudPeriode' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemIndmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemUdmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemUdmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemUdmeldDato' in table 'AktivitetsTilskudPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemUdmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemAdresse' in table 'AktivitetsTilskudPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemStednavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemStednavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemStednavn' in table 'AktivitetsTilskudPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemStednavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemFodselsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemFodselsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemFodselsDato' in table 'AktivitetsTilskudPeriode' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemFodselsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemCPR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemCPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemCPR' in table 'AktivitetsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemCPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [By]() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'AktivitetsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'AktivitetsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemPostnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableAktivitetsTilskudPeriode.MedlemPostnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemPostnr' in table 'AktivitetsTilskudPeriode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAktivitetsTilskudPeriode.MedlemPostnrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
