Option Strict Off
Option Explicit On

Partial Public Class dsFaktura
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FakturaHeaderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.LicensMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensMail' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.LicensMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensWWW() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.LicensWWWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensWWW' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.LicensWWWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.SE_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE_Nummer' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.SE_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon1Sted() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.Telefon1StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1Sted' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.Telefon1StedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon1' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.Telefon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon2Sted() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.Telefon2StedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2Sted' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.Telefon2StedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaHeader.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon2' in table 'FakturaHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaHeader.Telefon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensNavnNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensNavnNull()
            Me(Me.tableFakturaHeader.LicensNavnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse1Null() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensAdresse1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse1Null()
            Me(Me.tableFakturaHeader.LicensAdresse1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensAdresse2Null() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensAdresse2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensAdresse2Null()
            Me(Me.tableFakturaHeader.LicensAdresse2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensPostNummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensPostNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensPostNummerNull()
            Me(Me.tableFakturaHeader.LicensPostNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsByNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.ByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetByNull()
            Me(Me.tableFakturaHeader.ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensMailNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensMailNull()
            Me(Me.tableFakturaHeader.LicensMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLicensWWWNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.LicensWWWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLicensWWWNull()
            Me(Me.tableFakturaHeader.LicensWWWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSE_NummerNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.SE_NummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSE_NummerNull()
            Me(Me.tableFakturaHeader.SE_NummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefon1StedNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.Telefon1StedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefon1StedNull()
            Me(Me.tableFakturaHeader.Telefon1StedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefon1Null() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.Telefon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefon1Null()
            Me(Me.tableFakturaHeader.Telefon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefon2StedNull() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.Telefon2StedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefon2StedNull()
            Me(Me.tableFakturaHeader.Telefon2StedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefon2Null() As Boolean
            Return Me.IsNull(Me.tableFakturaHeader.Telefon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefon2Null()
            Me(Me.tableFakturaHeader.Telefon2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FakturaForsendelse_xxxRow
        Inherits Global.System.Data.DataRow
        
        Private tableFakturaForsendelse_xxx As FakturaForsendelse_xxxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFakturaForsendelse_xxx = CType(Me.Table,FakturaForsendelse_xxxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PeriodeFra() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PeriodeFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PeriodeFra' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PeriodeFraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BogførDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BogførDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BogførDato' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BogførDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Belob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BelobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Belob' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BelobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Moms() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.MomsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moms' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.MomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nyder() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.NyderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nyder' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.NyderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BilagNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BilagNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilagNummer' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BilagNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerNr' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetalerNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BetalerNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetalerNavn' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BetalerNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tekst() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.TekstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekst' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.TekstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpkrevningsMetode() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.OpkrevningsMetodeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpkrevningsMetode' in table 'FakturaForsendelse_xxx' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.OpkrevningsMetodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosteringType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.PosteringTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosteringType' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.PosteringTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.LicensNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensNavn' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.LicensNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensAdresse1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.LicensAdresse1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse1' in table 'FakturaForsendelse_xxx' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.LicensAdresse1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensAdresse2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.LicensAdresse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensAdresse2' in table 'FakturaForsendelse_xxx' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.LicensAdresse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensPostNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.LicensPostNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensPostNummer' in table 'FakturaForsendelse_xxx' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.LicensPostNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicensBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.LicensByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicensBy' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.LicensByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SE_Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.SE_NummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SE_Nummer' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.SE_NummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tableFakturaForsendelse_xxx.BankNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankNavn' in table 'FakturaForsendelse_xxx' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFakturaForsendelse_xxx.BankNavnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
