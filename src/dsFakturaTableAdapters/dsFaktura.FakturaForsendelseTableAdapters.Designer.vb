Option Strict Off
Option Explicit On

Namespace dsFakturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FakturaForsendelse_xxxTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FakturaForsendelse_xxx"
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("Belob", "Belob")
            tableMapping.ColumnMappings.Add("Moms", "Moms")
            tableMapping.ColumnMappings.Add("Nyder", "Nyder")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("BetalerNr", "BetalerNr")
            tableMapping.ColumnMappings.Add("BetalerNavn", "BetalerNavn")
            tableMapping.ColumnMappings.Add("Tekst", "Tekst")
            tableMapping.ColumnMappings.Add("OpkrevningsMetode", "OpkrevningsMetode")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("LicensNavn", "LicensNavn")
            tableMapping.ColumnMappings.Add("LicensAdresse1", "LicensAdresse1")
            tableMapping.ColumnMappings.Add("LicensAdresse2", "LicensAdresse2")
            tableMapping.ColumnMappings.Add("LicensPostNummer", "LicensPostNummer")
            tableMapping.ColumnMappings.Add("LicensBy", "LicensBy")
            tableMapping.ColumnMappings.Add("SE_Nummer", "SE_Nummer")
            tableMapping.ColumnMappings.Add("BankNavn", "BankNavn")
            tableMapping.ColumnMappings.Add("RegNr", "RegNr")
            tableMapping.ColumnMappings.Add("KontoNr", "KontoNr")
            tableMapping.ColumnMappings.Add("FakturaFastTekst", "FakturaFastTekst")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("BetalerAdresse", "BetalerAdresse")
            tableMapping.ColumnMappings.Add("BetalerAdresse2", "BetalerAdresse2")
            tableMapping.ColumnMappings.Add("BetalerPostNr", "BetalerPostNr")
            tableMapping.ColumnMappings.Add("BetalerBy", "BetalerBy")
            tableMapping.ColumnMappings.Add("Forfaldsdato", "Forfaldsdato")
            tableMapping.ColumnMappings.Add("visBetalerIdent", "visBetalerIdent")
            tableMapping.ColumnMappings.Add("visBetalerIdentTekst", "visBetalerIdentTekst")
            tableMapping.ColumnMappings.Add("visBankInfo", "visBankInfo")
            tableMapping.ColumnMappings.Add("visBankInfoTekst", "visBankInfoTekst")
            tableMapping.ColumnMappings.Add("KreditorNummer", "KreditorNummer")
            tableMapping.ColumnMappings.Add("KortNummer", "KortNummer")
            tableMapping.ColumnMappings.Add("BetIdMedlemNr", "BetIdMedlemNr")
            tableMapping.ColumnMappings.Add("PBS_Nummer", "PBS_Nummer")
            tableMapping.ColumnMappings.Add("PBS_DelSystem", "PBS_DelSystem")
            tableMapping.ColumnMappings.Add("PBS_DebitorGruppe", "PBS_DebitorGruppe")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Posteringer_1.BilagNummer, Posteringer_1.BogførDato, Medlemmer_1.Med"& _ 
                "lemNavn AS Nyder, Medlemmer.MedlemNummer AS BetalerNr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "& _ 
                "              Medlemmer.MedlemNavn AS BetalerNavn, Medlemmer.MedlemAdresse"& _ 
                " AS BetalerAdresse, Medlemmer.MedlemStednavn AS BetalerAdresse2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "& _ 
                "               Medlemmer.MedlemPostnr AS BetalerPostNr, Postby.[By] AS Be"& _ 
                "talerBy, Medlemmer.Email, Posteringer_1.LangPosteringText AS Tekst, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      "& _ 
                "                Posteringer_1.PeriodeFra, Posteringer_1.PeriodeTil, Poster"& _ 
                "inger_1.Kredit + Posteringer_1.Debet AS Belob, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Posteringer_1.KreditMoms + Posteringer_1.DebetMoms AS Moms, Medlemmer.Opkrevnings"& _ 
                "Metode, System.LicensNavn, System.LicensAdresse1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "System.LicensAdresse2, System.LicensPostNummer, Postby_1.[By] AS LicensBy, Syste"& _ 
                "m.SE_Nummer, Afdeling.FakturaFastTekst, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.BankNavn, Afdeling.RegNr, Afdeling.KontoNr, Posteringer.PeriodeTil AS Fo"& _ 
                "rfaldsdato, Posteringer.PosteringType, Afdeling.visBetalerIdent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.visBetalerIdentTekst, Afdeling.visBankInfo, Afdeling.visBankInfoTekst, "& _ 
                "Afdeling.KreditorNummer, Afdeling.KortNummer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.BetIdMedlemNr, Afdeling.PBS_Nummer, Afdeling.PBS_DelSystem, Afdeling.PBS"& _ 
                "_DebitorGruppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Medlemmer AS Medlemmer_1 RIGHT O"& _ 
                "UTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Posteringer INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                "    Posteringer AS Posteringer_1 ON Posteringer.BilagNummer = Poster"& _ 
                "inger_1.BilagNummer LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Medlemmer LEFT OU"& _ 
                "TER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Postby ON Medlemmer.MedlemPostnr ="& _ 
                " Postby.Postnummer ON Posteringer_1.BetalerMedlemIdent = Medlemmer.MedlemIdent "& _ 
                "ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Medlemmer_1.MedlemIdent = Posteringer"& _ 
                "_1.MedlemIdent CROSS JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Afdeling CROSS JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Postby AS Postby_1 RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            System ON Postby_1.Postnummer = System.LicensPostNummer"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Posteringer_1.PosteringType = N'L') AND (Medlemmer.OpkrevningsMetode = @Medie) AND (Afdeling.AfdelingID = @Afdeling) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "(Posteringer.PosteringType = N'F') AND (Afdeling.AfdelingID = @Afdeling) AND (Pos"& _ 
                "teringer_1.BilagNummer IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT     BilagNumm"& _ 
                "er" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            FROM          Posteringer AS Posteringer_"& _ 
                "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHERE      (PosteringType = N'F')))"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medie", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "OpkrevningsMetode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Afdeling", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsFaktura.FakturaForsendelse_xxxDataTable, ByVal Medie As Short, ByVal Afdeling As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Medie,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Afdeling,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FakturaForsendelseTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FakturaForsendelse"
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("Belob", "Belob")
            tableMapping.ColumnMappings.Add("Moms", "Moms")
            tableMapping.ColumnMappings.Add("Nyder", "Nyder")
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("BetalerNr", "BetalerNr")
            tableMapping.ColumnMappings.Add("BetalerNavn", "BetalerNavn")
            tableMapping.ColumnMappings.Add("Tekst", "Tekst")
            tableMapping.ColumnMappings.Add("OpkrevningsMetode", "OpkrevningsMetode")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("LicensNavn", "LicensNavn")
            tableMapping.ColumnMappings.Add("LicensAdresse1", "LicensAdresse1")
            tableMapping.ColumnMappings.Add("LicensAdresse2", "LicensAdresse2")
            tableMapping.ColumnMappings.Add("LicensPostNummer", "LicensPostNummer")
            tableMapping.ColumnMappings.Add("LicensBy", "LicensBy")
            tableMapping.ColumnMappings.Add("SE_Nummer", "SE_Nummer")
            tableMapping.ColumnMappings.Add("FakturaFastTekst", "FakturaFastTekst")
            tableMapping.ColumnMappings.Add("BankNavn", "BankNavn")
            tableMapping.ColumnMappings.Add("RegNr", "RegNr")
            tableMapping.ColumnMappings.Add("KontoNr", "KontoNr")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("Forfaldsdato", "Forfaldsdato")
            tableMapping.ColumnMappings.Add("BetalerAdresse", "BetalerAdresse")
            tableMapping.ColumnMappings.Add("BetalerAdresse2", "BetalerAdresse2")
            tableMapping.ColumnMappings.Add("BetalerPostNr", "BetalerPostNr")
            tableMapping.ColumnMappings.Add("BetalerBy", "BetalerBy")
            tableMapping.ColumnMappings.Add("visBetalerIdent", "visBetalerIdent")
            tableMapping.ColumnMappings.Add("visBetalerIdentTekst", "visBetalerIdentTekst")
            tableMapping.ColumnMappings.Add("visBankInfo", "visBankInfo")
            tableMapping.ColumnMappings.Add("visBankInfoTekst", "visBankInfoTekst")
            tableMapping.ColumnMappings.Add("KreditorNummer", "KreditorNummer")
            tableMapping.ColumnMappings.Add("KortNummer", "KortNummer")
            tableMapping.ColumnMappings.Add("BetIdMedlemNr", "BetIdMedlemNr")
            tableMapping.ColumnMappings.Add("PBS_Nummer", "PBS_Nummer")
            tableMapping.ColumnMappings.Add("PBS_DelSystem", "PBS_DelSystem")
            tableMapping.ColumnMappings.Add("PBS_DebitorGruppe", "PBS_DebitorGruppe")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Posteringer_1.BilagNummer, Posteringer_1.BogførDato, Medlemmer_1.Med"& _ 
                "lemNavn AS Nyder, Medlemmer.MedlemNummer AS BetalerNr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        "& _ 
                "              Medlemmer.MedlemNavn AS BetalerNavn, Medlemmer.MedlemAdresse"& _ 
                " AS BetalerAdresse, Medlemmer.MedlemStednavn AS BetalerAdresse2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       "& _ 
                "               Medlemmer.MedlemPostnr AS BetalerPostNr, Postby.[By] AS Be"& _ 
                "talerBy, Medlemmer.Email, Posteringer_1.LangPosteringText AS Tekst, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      "& _ 
                "                Posteringer_1.PeriodeFra, Posteringer_1.PeriodeTil, Poster"& _ 
                "inger_1.Kredit + Posteringer_1.Debet AS Belob, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Posteringer_1.KreditMoms + Posteringer_1.DebetMoms AS Moms, Medlemmer.Opkrevnings"& _ 
                "Metode, System.LicensNavn, System.LicensAdresse1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "System.LicensAdresse2, System.LicensPostNummer, Postby_1.[By] AS LicensBy, Syste"& _ 
                "m.SE_Nummer, Afdeling.FakturaFastTekst, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.BankNavn, Afdeling.RegNr, Afdeling.KontoNr, Posteringer.PeriodeTil AS Fo"& _ 
                "rfaldsdato, Posteringer.PosteringType, Afdeling.visBetalerIdent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.visBetalerIdentTekst, Afdeling.visBankInfo, Afdeling.visBankInfoTekst, "& _ 
                "Afdeling.KreditorNummer, Afdeling.KortNummer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "& _ 
                "Afdeling.BetIdMedlemNr, Afdeling.PBS_Nummer, Afdeling.PBS_DelSystem, Afdeling.PBS"& _ 
                "_DebitorGruppe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Medlemmer AS Medlemmer_1 RIGHT O"& _ 
                "UTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Posteringer INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                "    Posteringer AS Posteringer_1 ON Posteringer.BilagNummer = Poster"& _ 
                "inger_1.BilagNummer LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Medlemmer LEFT OU"& _ 
                "TER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Postby ON Medlemmer.MedlemPostnr ="& _ 
                " Postby.Postnummer ON Posteringer_1.BetalerMedlemIdent = Medlemmer.MedlemIdent "& _ 
                "ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Medlemmer_1.MedlemIdent = Posteringer"& _ 
                "_1.MedlemIdent CROSS JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Afdeling CROSS JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Postby AS Postby_1 RIGHT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          "& _ 
                "            System ON Postby_1.Postnummer = System.LicensPostNummer"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Posteringer_1.PosteringType = N'L') AND (Posteringer_1.BilagNu"& _ 
                "mmer IN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT     BilagNummer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           "& _ 
                " FROM          Posteringer AS Posteringer_1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            WHER"& _ 
                "E      (PosteringType = N'F'))) AND (Afdeling.AfdelingID = @Afdeling) AND (Pos"& _ 
                "teringer.PosteringType = @FakturaType) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (Medlem"& _ 
                "mer.OpkrevningsMetode = @Medie)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Afdeling", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AfdelingID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FakturaType", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "PosteringType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medie", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "OpkrevningsMetode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsFaktura.FakturaForsendelseDataTable, ByVal Afdeling As Integer, ByVal FakturaType As String, ByVal Medie As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Afdeling,Integer)
            If (FakturaType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FakturaType")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(FakturaType,String)
            End If
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Medie,Short)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
