Option Strict Off
Option Explicit On

Partial Public Class dsStatistik
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MedlemsTilskudPeriodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedlemsTilskudPeriode As MedlemsTilskudPeriodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNavn' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemIndmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemIndmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIndmeldDato' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemIndmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemUdmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemUdmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemUdmeldDato' in table 'MedlemsTilskudPeriode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemUdmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemAdresse' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemStednavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemStednavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemStednavn' in table 'MedlemsTilskudPeriode' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemStednavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemFodselsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemFodselsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemFodselsDato' in table 'MedlemsTilskudPeriode' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemFodselsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemCPR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemCPRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemCPR' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemCPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property By() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.ByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'By' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemPostnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.MedlemPostnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemPostnr' in table 'MedlemsTilskudPeriode' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.MedlemPostnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.AlderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alder' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.AlderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AldersGruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.AldersGruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AldersGruppe' in table 'MedlemsTilskudPeriode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.AldersGruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndmeldteMaaneder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.IndmeldteMaanederColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndmeldteMaaneder' in table 'MedlemsTilskudPeriode' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.IndmeldteMaanederColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalOpkrævninger() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.AntalOpkrævningerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalOpkrævninger' in table 'MedlemsTilskudPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.AntalOpkrævningerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AntalAktiviteter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudPeriode.AntalAktiviteterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AntalAktiviteter' in table 'MedlemsTilskudPeriode' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudPeriode.AntalAktiviteterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNummerNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNummerNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemNavnNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemNavnNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemIndmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemIndmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemIndmeldDatoNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemIndmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemUdmeldDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemUdmeldDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemUdmeldDatoNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemUdmeldDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemAdresseNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemAdresseNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemStednavnNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemStednavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemStednavnNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemStednavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemFodselsDatoNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemFodselsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemFodselsDatoNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemFodselsDatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemCPRNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemCPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemCPRNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemCPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetByNull()
            Me(Me.tableMedlemsTilskudPeriode.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableMedlemsTilskudPeriode.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMedlemPostnrNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.MedlemPostnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMedlemPostnrNull()
            Me(Me.tableMedlemsTilskudPeriode.MedlemPostnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlderNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.AlderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlderNull()
            Me(Me.tableMedlemsTilskudPeriode.AlderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAldersGruppeNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.AldersGruppeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAldersGruppeNull()
            Me(Me.tableMedlemsTilskudPeriode.AldersGruppeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndmeldteMaanederNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.IndmeldteMaanederColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndmeldteMaanederNull()
            Me(Me.tableMedlemsTilskudPeriode.IndmeldteMaanederColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalOpkrævningerNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.AntalOpkrævningerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalOpkrævningerNull()
            Me(Me.tableMedlemsTilskudPeriode.AntalOpkrævningerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAntalAktiviteterNull() As Boolean
            Return Me.IsNull(Me.tableMedlemsTilskudPeriode.AntalAktiviteterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAntalAktiviteterNull()
            Me(Me.tableMedlemsTilskudPeriode.AntalAktiviteterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MedlemsTilskudDatoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedlemsTilskudDato As MedlemsTilskudDatoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedlemsTilskudDato = CType(Me.Table,MedlemsTilskudDatoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNummer' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemNavn' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemIndmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemIndmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemIndmeldDato' in table 'MedlemsTilskudDato' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemIndmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemUdmeldDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemUdmeldDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemUdmeldDato' in table 'MedlemsTilskudDato' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemUdmeldDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemAdresse' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedlemStednavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedlemsTilskudDato.MedlemStednavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedlemStednavn' in table 'MedlemsTilskudDato' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedlemsTilskudDato.MedlemStednavnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
