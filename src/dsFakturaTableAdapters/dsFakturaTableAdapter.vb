' Two table adapter components read joined rows from the Posteringer, Medlemmer, Postby and
' ArsRegnskab tables into the typed tables dsFaktura.FaktDataTable and
' dsFaktura.FaktListDataTable. Each class creates its SqlConnection, its SqlDataAdapter and its
' one-command array lazily, when the matching property is first read. As a result, the first Fill
' call runs all three initializers. Fill writes its arguments into the command's parameters by
' position, clears the target table unless told not to, and returns the row count from
' SqlDataAdapter.Fill. The Connection and Transaction setters push their value onto every command
' the adapter holds, so a caller can run Fill on a shared connection and transaction.
Imports System.Data.SqlClient

Namespace dsFakturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FaktTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter, where it receives the table mapping. Fill points its
        ''' SelectCommand at the single command in _commandCollection before each load.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        ''' <summary>
        ''' Built from the Conn setting on first read of Connection, unless a caller has already
        ''' assigned one through the Connection setter.
        ''' </summary>
        Private _connection As SqlConnection
        
        ''' <summary>
        ''' Only stored here and copied onto the commands. Nothing in this class begins, commits or
        ''' rolls back a transaction.
        ''' </summary>
        Private _transaction As SqlTransaction
        
        ''' <summary>
        ''' Holds exactly one query, at index 0. Fill depends on that index and on the order in
        ''' which the parameters were added to it.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        ''' <summary>
        ''' Decides whether Fill empties the target table before loading. The constructor starts it
        ''' as True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Nothing else is built here. The adapter, connection and command wait for first use,
            ' so creating the component touches no database.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
            Get
                ' The first reader, normally Fill, runs InitAdapter, and every later reader shares
                ' that same adapter and its mapping.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As SqlConnection
            Get
                ' Creating the connection does not open it. SqlDataAdapter.Fill opens a closed
                ' connection for the duration of the call and closes it again afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before the loop below for a reason. If reading
                ' CommandCollection there triggers InitCommandCollection, the new command then
                ' picks up this connection instead of building one from the Conn setting.
                Me._connection = value
                ' Reading Adapter here creates it if needed. The insert, delete and update
                ' commands are rebound only when they exist.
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
                ' This loop also rebinds the select command that Fill uses, so a later Fill runs
                ' on the connection assigned here.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' SqlClient runs a command under a transaction only when the command's connection
                ' is that transaction's own connection. Connection therefore has to be set to it
                ' before this setter is used. Assigning Nothing detaches the commands from any
                ' transaction again.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter creates itself when read, so in practice these checks only skip insert,
                ' delete or update commands that are absent.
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
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' The first access builds the command and, through its Connection read, the
                ' connection as well.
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
            Me._adapter = New SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the source name the adapter gives the first result set. Mapping it to
            ' "Fakt" sends the query's columns into the typed Fakt table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Fakt"
            ' Each mapping pairs identical names, and the fifteen entries match the fifteen
            ' columns the query returns. Renaming an alias in the query means renaming it here and
            ' in the typed table too.
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("Betaler", "Betaler")
            tableMapping.ColumnMappings.Add("BetalerAdr1", "BetalerAdr1")
            tableMapping.ColumnMappings.Add("BetalerAdr2", "BetalerAdr2")
            tableMapping.ColumnMappings.Add("BetalerPostNr", "BetalerPostNr")
            tableMapping.ColumnMappings.Add("BetalerBy", "BetalerBy")
            tableMapping.ColumnMappings.Add("Forfaldsdato", "Forfaldsdato")
            tableMapping.ColumnMappings.Add("Nyder", "Nyder")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("Beloeb", "Beloeb")
            tableMapping.ColumnMappings.Add("BetalerNr", "BetalerNr")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' The connection string comes from the application's Conn setting, which
            ' FaktListTableAdapter also reads. Both adapters reach the same database unless a
            ' caller assigns Connection.
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCommand(0) {} creates an array with one slot, because the number in the
            ' brackets is the upper index, not the length.
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Pairs each L posting (Posteringer_1) with the F or K posting (Posteringer) that has
            ' the same BilagNummer, giving one row per L posting. For example, three L postings
            ' produce three rows that repeat the same payer columns. Payer details follow
            ' BetalerMedlemIdent through left joins, so they are null when no Medlemmer or Postby
            ' row matches. Nyder is the member on the L posting, Beloeb is its Kredit plus Debet,
            ' and Forfaldsdato is the F/K posting's PeriodeTil.
            Me._commandCollection(0).CommandText = "SELECT     Posteringer.BilagNummer, Medlemmer.MedlemNummer AS BetalerNr, M"& _ 
                "edlemmer.MedlemNavn AS Betaler, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Medlemmer.MedlemAdresse AS BetalerAdr1, Medlemmer.MedlemStedn"& _ 
                "avn AS BetalerAdr2, Medlemmer.MedlemPostnr AS BetalerPostNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Postby.[By] AS BetalerBy, Posteringer.BogførDato, Posteringer.PeriodeTil AS Forfal"& _ 
                "dsdato, Medlemmer_1.MedlemNavn AS Nyder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer_1.LangPosteringText, Postering"& _ 
                "er_1.PeriodeFra, Posteringer_1.PeriodeTil, Posteringer_1.Kredit + Posteringer_1.D"& _ 
                "ebet AS Beloeb, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer.PosteringType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Medlemmer AS Medlemmer_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Postering"& _ 
                "er AS Posteringer_1 ON Medlemmer_1.MedlemIdent = Posteringer_1.MedlemIdent INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer ON Posteringer_1.BilagNummer = Posteringer.Bilag"& _ 
                "Nummer LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Medlemmer ON Posteringer.BetalerMedlemIdent = M"& _ 
                "edlemmer.MedlemIdent LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Postby ON Medlemmer.MedlemPostnr = Postby"& _ 
                ".Postnummer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Posteringer.PosteringType = N'F' OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Posteringer.PosteringType = N'K') AND (Posteringer_1.PosteringType = N'L') AND (P"& _ 
                "osteringer.BilagNummer = @FakturaNr) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Posteringer_1.ArsRegnskab IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT    "& _ 
                " ArsRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          ArsRegnskab"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      (AfdelingID = @AfdelingID"& _ 
                ") AND (@Dato BETWEEN FraDato AND Tildato))) AND (Posteringer.ArsRegnskab IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     Ar"& _ 
                "sRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          ArsRegnskab AS ArsRegnskab_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "              WHERE      (AfdelingID = @AfdelingID) AND (@Dato BETWEEN FraDato "& _ 
                "AND Tildato))) AND (Posteringer.BogførDato = @Dato) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      (Posteringer_1."& _ 
                "BogførDato = @Dato)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Posteringer.BilagNummer"
            ' Both postings must carry BogførDato equal to @Dato. Each must also belong to an
            ' ArsRegnskab of @AfdelingID whose inclusive FraDato to Tildato range contains @Dato.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order @FakturaNr, @Dato, @AfdelingID, which is the index
            ' order Fill uses to set values. @AfdelingID appears twice in the text but needs only
            ' one entry, because SqlClient binds parameters by name.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FakturaNr", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "BilagNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dato", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BogførDato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsFaktura.FaktDataTable, ByVal FakturaNr As Global.System.Nullable(Of Integer), ByVal Dato As Global.System.Nullable(Of Date), ByVal AfdelingID As Integer) As Integer
            ' The command and its parameter values persist between calls, and each Fill overwrites
            ' all three values before running.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A FakturaNr of Nothing is sent as DBNull. Under SQL Server's default null
            ' comparison, the BilagNummer equality then matches no row, and Fill returns 0.
            If (FakturaNr.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FakturaNr.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Dato follows the same rule. A NULL @Dato fails both BETWEEN range checks and both
            ' BogførDato equalities, so no row is returned.
            If (Dato.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Dato.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' AfdelingID is a non-nullable Integer, so it is always sent as a real value.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(AfdelingID,Integer)
            ' With ClearBeforeFill set to False, rows already in the table stay and new rows are
            ' added beside them. If the typed table defines a primary key, rows with a matching
            ' key are updated in place instead.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added or refreshed, for example 3 when three
            ' L postings match.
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
    Public Class FaktListTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Follows the same lifecycle as the adapter field in FaktTableAdapter, but is mapped to
        ''' the FaktList table.
        ''' </summary>
        Private WithEvents _adapter As SqlDataAdapter
        
        Private _connection As SqlConnection
        
        Private _transaction As SqlTransaction
        
        ''' <summary>
        ''' Again holds one command at index 0, whose two parameters Fill sets by position.
        ''' </summary>
        Private _commandCollection() As SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Same default as FaktTableAdapter: Fill empties FaktList first unless a caller
            ' switches this off.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigned before the loop for the same reason as in FaktTableAdapter: a command
                ' created during the loop binds to this connection.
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
                        CType(Me.CommandCollection(i),SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The same rule holds here: the commands use this transaction only when Connection
                ' is its connection.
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
        Protected ReadOnly Property CommandCollection() As SqlCommand()
            Get
                ' The first read builds the command and the connection it uses.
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
            Me._adapter = New SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            ' Sends the default "Table" result set into FaktList using the same fifteen column
            ' names as the Fakt mapping, so both typed tables share one column layout.
            tableMapping.DataSetTable = "FaktList"
            tableMapping.ColumnMappings.Add("BilagNummer", "BilagNummer")
            tableMapping.ColumnMappings.Add("Betaler", "Betaler")
            tableMapping.ColumnMappings.Add("BetalerAdr1", "BetalerAdr1")
            tableMapping.ColumnMappings.Add("BetalerAdr2", "BetalerAdr2")
            tableMapping.ColumnMappings.Add("BetalerPostNr", "BetalerPostNr")
            tableMapping.ColumnMappings.Add("BetalerBy", "BetalerBy")
            tableMapping.ColumnMappings.Add("Forfaldsdato", "Forfaldsdato")
            tableMapping.ColumnMappings.Add("Nyder", "Nyder")
            tableMapping.ColumnMappings.Add("LangPosteringText", "LangPosteringText")
            tableMapping.ColumnMappings.Add("BogførDato", "BogførDato")
            tableMapping.ColumnMappings.Add("PosteringType", "PosteringType")
            tableMapping.ColumnMappings.Add("PeriodeFra", "PeriodeFra")
            tableMapping.ColumnMappings.Add("PeriodeTil", "PeriodeTil")
            tableMapping.ColumnMappings.Add("Beloeb", "Beloeb")
            tableMapping.ColumnMappings.Add("BetalerNr", "BetalerNr")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New SqlConnection()
            ' Reads the same Conn setting as FaktTableAdapter.
            Me._connection.ConnectionString = Global.IxdeRix.My.MySettings.Default.Conn
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New SqlCommand(0) {}
            Me._commandCollection(0) = New SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Uses the same joins and columns as the Fakt query, but without a BilagNummer or date
            ' filter. Both postings only need to belong to some ArsRegnskab of @AfdelingID,
            ' whatever its date range, and the F/K posting's Flag must equal @Medie. Rows are
            ' ordered by the BetalerNr alias. Because the payer comes from a left join, rows
            ' without a matching member have a null BetalerNr, which SQL Server sorts first in
            ' ascending order.
            Me._commandCollection(0).CommandText = "SELECT     Posteringer.BilagNummer, Medlemmer.MedlemNummer AS BetalerNr, M"& _ 
                "edlemmer.MedlemNavn AS Betaler, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Medlemmer.MedlemAdresse AS BetalerAdr1, Medlemmer.MedlemStedn"& _ 
                "avn AS BetalerAdr2, Medlemmer.MedlemPostnr AS BetalerPostNr, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Postby.[By] AS BetalerBy, Posteringer.BogførDato, Posteringer.PeriodeTil AS Forfal"& _ 
                "dsdato, Medlemmer_1.MedlemNavn AS Nyder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer_1.LangPosteringText, Postering"& _ 
                "er_1.PeriodeFra, Posteringer_1.PeriodeTil, Posteringer_1.Kredit + Posteringer_1.D"& _ 
                "ebet AS Beloeb, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer.PosteringType"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Medlemmer AS Medlemmer_1 INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Postering"& _ 
                "er AS Posteringer_1 ON Medlemmer_1.MedlemIdent = Posteringer_1.MedlemIdent INNER "& _ 
                "JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Posteringer ON Posteringer_1.BilagNummer = Posteringer.Bilag"& _ 
                "Nummer LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Medlemmer ON Posteringer.BetalerMedlemIdent = M"& _ 
                "edlemmer.MedlemIdent LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Postby ON Medlemmer.MedlemPostnr = Postby"& _ 
                ".Postnummer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Posteringer.PosteringType = N'F' OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "Posteringer.PosteringType = N'K') AND (Posteringer_1.PosteringType = N'L') AND (P"& _ 
                "osteringer_1.ArsRegnskab IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     ArsRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          ArsRegnskab"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE   "& _ 
                "   (AfdelingID = @AfdelingID))) AND (Posteringer.ArsRegnskab IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          (SELECT     ArsRegnskabIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            FROM          ArsRegnskab AS ArsRegnskab_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                            WHERE      "& _ 
                "(AfdelingID = @AfdelingID))) AND (Posteringer.Flag = @Medie)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY BetalerNr"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order @Medie, then @AfdelingID, matching the indexes
            ' Fill sets. SmallInt matches the Short argument of Fill, and @AfdelingID is again
            ' reused by name in both subqueries.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medie", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "Flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfdelingID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsFaktura.FaktListDataTable, ByVal Medie As Short, ByVal AfdelingID As Integer) As Integer
            ' Both arguments are non-nullable value types, so unlike the Fakt Fill there is no
            ' DBNull branch, and every call filters on real values.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Medie,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(AfdelingID,Integer)
            ' When this is False, rows from an earlier load stay in FaktList next to the new ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The count can cover postings from every ArsRegnskab row linked to AfdelingID, since
            ' no date narrows this query.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
