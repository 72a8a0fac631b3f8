Option Strict Off
Option Explicit On

Namespace dsSetupTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AfdelingListeTableAdapter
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
            tableMapping.DataSetTable = "AfdelingListe"
            tableMapping.ColumnMappings.Add("AfdelingID", "AfdelingID")
            tableMapping.ColumnMappings.Add("AfdelingNavn", "AfdelingNavn")
            tableMapping.ColumnMappings.Add("visBetalerIdentTekst", "visBetalerIdentTekst")
            tableMapping.ColumnMappings.Add("visBankInfo", "visBankInfo")
            tableMapping.ColumnMappings.Add("visBankInfoTekst", "visBankInfoTekst")
            tableMapping.ColumnMappings.Add("BankNavn", "BankNavn")
            tableMapping.ColumnMappings.Add("RegNr", "RegNr")
            tableMapping.ColumnMappings.Add("KontoNr", "KontoNr")
            tableMapping.ColumnMappings.Add("KreditorNummer", "KreditorNummer")
            tableMapping.ColumnMappings.Add("KortNummer", "KortNummer")
            tableMapping.ColumnMappings.Add("PBS_Nummer", "PBS_Nummer")
            tableMapping.ColumnMappings.Add("PBS_DelSystem", "PBS_DelSystem")
            tableMapping.ColumnMappings.Add("PBS_DebitorGruppe", "PBS_DebitorGruppe")
            tableMapping.ColumnMappings.Add("eMail_smtpServer", "eMail_smtpServer")
            tableMapping.ColumnMappings.Add("eMail_smtpPort", "eMail_smtpPort")
            tableMapping.ColumnMappings.Add("eMailOpkrTxt", "eMailOpkrTxt")
            tableMapping.ColumnMappings.Add("eMailBccAdresse", "eMailBccAdresse")
            tableMapping.ColumnMappings.Add("eMailCCAdresse", "eMailCCAdresse")
            tableMapping.ColumnMappings.Add("eMailCCNavn", "eMailCCNavn")
            tableMapping.ColumnMappings.Add("eMail_ReplyTo", "eMail_ReplyTo")
            tableMapping.ColumnMappings.Add("eMail_ReplyToName", "eMail_ReplyToName")
            tableMapping.ColumnMappings.Add("eMail_From", "eMail_From")
            tableMapping.ColumnMappings.Add("eMail_FromName", "eMail_FromName")
            tableMapping.ColumnMappings.Add("FakturaFastTekst", "FakturaFastTekst")
            tableMapping.ColumnMappings.Add("KontoudtogMailFolgeText", "KontoudtogMailFolgeText")
            tableMapping.ColumnMappings.Add("RykkerTekst2", "RykkerTekst2")
            tableMapping.ColumnMappings.Add("RykkerText1", "RykkerText1")
            tableMapping.ColumnMappings.Add("KontoUdtogKunAfdeling", "KontoUdtogKunAfdeling")
            tableMapping.ColumnMappings.Add("KontoUdtogManederBagud", "KontoUdtogManederBagud")
            tableMapping.ColumnMappings.Add("KontoUdtogFastTekst", "KontoUdtogFastTekst")
            tableMapping.ColumnMappings.Add("KontoUdtogTilgodeText", "KontoUdtogTilgodeText")
            tableMapping.ColumnMappings.Add("KontoUdtogSkyldigText", "KontoUdtogSkyldigText")
            tableMapping.ColumnMappings.Add("FakturaNummer", "FakturaNummer")
            tableMapping.ColumnMappings.Add("MomsProcent", "MomsProcent")
            tableMapping.ColumnMappings.Add("PortoText", "PortoText")
            tableMapping.ColumnMappings.Add("PortoKonto", "PortoKonto")
            tableMapping.ColumnMappings.Add("PortoBeloeb", "PortoBeloeb")
            tableMapping.ColumnMappings.Add("AutoPortoBeloeb", "AutoPortoBeloeb")
            tableMapping.ColumnMappings.Add("RykkerGebyrText", "RykkerGebyrText")
            tableMapping.ColumnMappings.Add("RykkerGebyrKonto", "RykkerGebyrKonto")
            tableMapping.ColumnMappings.Add("RykkerGebyrBeløb", "RykkerGebyrBeløb")
            tableMapping.ColumnMappings.Add("AktivtRegnskabID", "AktivtRegnskabID")
            tableMapping.ColumnMappings.Add("visBetalerIdent", "visBetalerIdent")
            tableMapping.ColumnMappings.Add("BetalerIdent", "BetalerIdent")
            tableMapping.ColumnMappings.Add("VisCpr", "VisCpr")
            tableMapping.ColumnMappings.Add("PapirFaktura", "PapirFaktura")
            tableMapping.ColumnMappings.Add("BrevHoved1", "BrevHoved1")
            tableMapping.ColumnMappings.Add("BrevHoved2", "BrevHoved2")
            tableMapping.ColumnMappings.Add("BrevHoved3", "BrevHoved3")
            tableMapping.ColumnMappings.Add("BrevHoved4", "BrevHoved4")
            tableMapping.ColumnMappings.Add("TlfSted1", "TlfSted1")
            tableMapping.ColumnMappings.Add("Tlf1", "Tlf1")
            tableMapping.ColumnMappings.Add("TlfSted2", "TlfSted2")
            tableMapping.ColumnMappings.Add("Tlf2", "Tlf2")
            tableMapping.ColumnMappings.Add("Gebyr1", "Gebyr1")
            tableMapping.ColumnMappings.Add("Gebyr2", "Gebyr2")
            tableMapping.ColumnMappings.Add("Gebyr3", "Gebyr3")
            tableMapping.ColumnMappings.Add("Gebyr4", "Gebyr4")
            tableMapping.ColumnMappings.Add("RykkerMailFolgeText", "RykkerMailFolgeText")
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
            Me._commandCollection(0).CommandText = "SELECT        Afdeling.AfdelingID, Afdeling.AfdelingNavn, CASE visBetalerIdent WHEN 1 THEN 'Ja' ELSE 'Nej' END AS visBetalerIdent, Afdeling.visBetalerIdentTekst, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CASE visBankInfo WHEN 1 THEN 'Ja' ELSE 'Nej' END AS visBankInfo, Afdeling.visBankInfoTekst, Afdeling.BankNavn, Afdeling.RegNr, Afdeling.KontoNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.KreditorNummer, Afdeling.KortNummer, CASE BetIdMedlemNr WHEN 1 THEN 'Medlemnummer' ELSE 'Fakturanummer' END AS BetalerIdent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.PBS_Nummer, Afdeling.PBS_DelSystem, Afdeling.PBS_DebitorGruppe, Afdeling.eMail_smtpServer, Afdeling.eMail_smtpPort, Afdeling.eMailOpkrTxt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.eMailBccAdresse, Afdeling.eMailCCAdresse, Afdeling.eMailCCNavn, Afdeling.eMail_ReplyTo, Afdeling.eMail_ReplyToName, Afdeling.eMail_From, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.eMail_FromName, Afdeling.FakturaFastTekst, Afdeling.KontoudtogMailFolgeText, CASE VisCpr WHEN 1 THEN 'Ja' ELSE 'Nej' END AS VisCpr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.RykkerTekst2, Afdeling.RykkerText1, Afdeling.KontoUdtogKunAfdeling, Afdeling.KontoUdtogManederBagud, Afdeling.KontoUdtogFastTekst, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.KontoUdtogTilgodeText, Afdeling.KontoUdtogSkyldigText, Afdeling.FakturaNummer, Afdeling.MomsProcent, Afdeling.PortoText, Afdeling.PortoKonto, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.PortoBeloeb, Afdeling.AutoPortoBeloeb, Afdeling.RykkerGebyrText, Afdeling.RykkerGebyrKonto, Afdeling.RykkerGebyrBeløb, Afdeling.AktivtRegnskabID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         System_Girokort.Betegnelse AS PapirFaktura, Afdeling.BrevHoved1, Afdeling.BrevHoved2, Afdeling.BrevHoved3, Afdeling.BrevHoved4, Afdeling.TlfSted1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Afdeling.Tlf1, Afdeling.TlfSted2, Afdeling.Tlf2, Afdeling.Gebyr1, Afdeling.Gebyr2, Afdeling.Gebyr3, Afdeling.Gebyr4, Afdeling.RykkerMailFolgeText"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Afdeling LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         System_Girokort ON Afdeling.AnvendtPapirFaktura = System_Girokort.FIK_ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.AfdelingListeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
    Public Class ArsRegnskabListeTableAdapter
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
            tableMapping.DataSetTable = "ArsRegnskabListe"
            tableMapping.ColumnMappings.Add("ArsRegnskabIdent", "ArsRegnskabIdent")
            tableMapping.ColumnMappings.Add("AfdelingID", "AfdelingID")
            tableMapping.ColumnMappings.Add("ArsRegnskabNavn", "ArsRegnskabNavn")
            tableMapping.ColumnMappings.Add("FraDato", "FraDato")
            tableMapping.ColumnMappings.Add("TilDato", "TilDato")
            tableMapping.ColumnMappings.Add("Afsluttet", "Afsluttet")
            tableMapping.ColumnMappings.Add("Parent", "Parent")
            tableMapping.ColumnMappings.Add("MomsPct", "MomsPct")
            tableMapping.ColumnMappings.Add("ParentNavn", "ParentNavn")
            tableMapping.ColumnMappings.Add("swAfsluttet", "swAfsluttet")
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
            Me._commandCollection(0).CommandText = "SELECT     ArsRegnskab.ArsRegnskabIdent, ArsRegnskab.AfdelingID, ArsRegnskab.ArsRegnskabNavn, ArsRegnskab.FraDato, ArsRegnskab.Tildato AS TilDato, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CASE arsregnskab.Afsluttet WHEN 1 THEN 'Afsluttet' ELSE 'Åbent' END AS Afsluttet, ArsRegnskab.Parent, ArsRegnskab.MomsPct, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ArsRegnskab_1.ArsRegnskabNavn AS ParentNavn, ArsRegnskab.Afsluttet AS swAfsluttet"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         ArsRegnskab LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ArsRegnskab AS ArsRegnskab_1 ON ArsRegnskab.Parent = ArsRegnskab_1.ArsRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY ArsRegnskab.FraDato"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsSetup.ArsRegnskabListeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
