' Loads rows of the Medlemmer table that match one MedlemIdent value into a typed
' MedlemmerDataTable, and writes local changes back through hand-built INSERT, UPDATE and DELETE
' statements. The connection, the adapter and the select command are each built lazily the first
' time their property is read, and they share one connection object. Fill runs the single select
' command from CommandCollection. Every Update overload hands its rows to the same SqlDataAdapter,
' which picks the command from each row's state. The UPDATE and DELETE statements match the row's
' original value in every column, so a row changed in the database since it was loaded is not
' overwritten.
Option Strict Off
Option Explicit On

Namespace dsUdmeldMedlemTableAdapters
    
    ''' <summary>
    ''' DataObjectAttribute and DataObjectMethodAttribute on Fill let design-time data-binding tools
    ''' list this component and its fill method.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MedlemmerTableAdapter
        Inherits System.ComponentModel.Component
        
        ''' <summary>
        ''' Built only by InitAdapter, through the Adapter property, and holds the three write
        ''' commands and the table mapping; WithEvents lets handlers in this class subscribe to its
        ''' events.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by the select command and all three write commands; created from the Conn setting
        ''' on first read unless a caller assigns one first.
        ''' </summary>
        Private _connection As System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Stays Nothing unless a caller sets Transaction; no method here begins, commits or rolls
        ''' back a transaction.
        ''' </summary>
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' One-element array whose slot 0 is the parameterised SELECT used by Fill.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read by Fill to decide whether the target table is emptied before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With true as the default, each Fill replaces what the table held instead of adding
            ' to it.
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read builds the adapter and its insert, update and delete commands;
                ' later reads reuse the same instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                ' The connection string is read from settings only on this first access, so
                ' setting Connection beforehand skips the settings lookup entirely.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Me.Adapter is read, because reading Adapter may run
                ' InitAdapter, which copies Me.Connection into the new commands and must see the
                ' new value.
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
                ' Reading CommandCollection here also builds the select command if it does not
                ' exist yet, so Fill later runs on the assigned connection and not on the default
                ' one.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The transaction is copied onto the select command and the three write commands,
                ' so both Fill and Update run inside it; SqlClient rejects a command on a
                ' connection with an open transaction unless the command carries that transaction,
                ' so Connection should point at the transaction's connection as well.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Me.Adapter builds the adapter if needed, so the write commands exist by
                ' the time the null checks on them run.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first use so that constructing the adapter class opens no connection
                ' and builds no SQL.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When false, Fill loads rows into whatever the table already holds; a row with the same
        ''' primary key as an existing one is updated in place rather than duplicated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Runs once, from the Adapter getter; it builds the mapping and the delete, insert and
            ' update commands, each bound to Me.Connection.
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            ' The adapter names an unnamed result set "Table"; this mapping sends that result into
            ' the DataTable named Medlemmer and keeps every column name unchanged.
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Medlemmer"
            tableMapping.ColumnMappings.Add("MedlemIdent", "MedlemIdent")
            tableMapping.ColumnMappings.Add("FakturaMedlemIdent", "FakturaMedlemIdent")
            tableMapping.ColumnMappings.Add("MedlemNummer", "MedlemNummer")
            tableMapping.ColumnMappings.Add("MedlemIndmeldDato", "MedlemIndmeldDato")
            tableMapping.ColumnMappings.Add("MedlemUdmeldDato", "MedlemUdmeldDato")
            tableMapping.ColumnMappings.Add("MedlemNavn", "MedlemNavn")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Deletes a row only if every column still holds the value it had when the row was
            ' loaded.
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' For each nullable column the WHERE clause pairs an IsNull flag with an equality
            ' test, because NULL = NULL is not true in SQL. For example, if the original
            ' MedlemUdmeldDato was DBNull, @IsNull_MedlemUdmeldDato is 1 and the IS NULL branch
            ' matches; if it held a date, the flag is 0 and only the equality branch can match.
            ' MedlemIdent has no flag and is compared directly.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Medlemmer] WHERE (([MedlemIdent] = @Original_MedlemIdent) AND ((@Is"& _ 
                "Null_MedlemNummer = 1 AND [MedlemNummer] IS NULL) OR ([MedlemNummer] = @Origina"& _ 
                "l_MedlemNummer)) AND ((@IsNull_MedlemIndmeldDato = 1 AND [MedlemIndmeldDato] IS"& _ 
                " NULL) OR ([MedlemIndmeldDato] = @Original_MedlemIndmeldDato)) AND ((@IsNull_Med"& _ 
                "lemUdmeldDato = 1 AND [MedlemUdmeldDato] IS NULL) OR ([MedlemUdmeldDato] = @Orig"& _ 
                "inal_MedlemUdmeldDato)) AND ((@IsNull_MedlemNavn = 1 AND [MedlemNavn] IS NULL) O"& _ 
                "R ([MedlemNavn] = @Original_MedlemNavn)) AND ((@IsNull_FakturaMedlemIdent = 1 AN"& _ 
                "D [FakturaMedlemIdent] IS NULL) OR ([FakturaMedlemIdent] = @Original_FakturaMedl"& _ 
                "emIdent)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            ' Original row version: the key value as it was loaded is used, not any value edited
            ' since.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument sets SourceColumnNullMapping, so the adapter fills this parameter
            ' with 1 when the original MedlemNummer is DBNull and 0 otherwise, instead of copying
            ' the column value.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemIndmeldDato", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' SmallDateTime only holds dates from 1900 to 2079 with minute precision, so a
            ' DateTime outside that range fails when the command runs.
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemIndmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemUdmeldDato", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemUdmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemNavn", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemNavn", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' MedlemIdent is not in the column list, so the database supplies it; the statement
            ' returns nothing, so no value is read back into the inserted DataRow.
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Medlemmer] ([MedlemNummer], [MedlemIndmeldDato], [MedlemUdmeldDato],"& _ 
                " [MedlemNavn], [FakturaMedlemIdent]) VALUES (@MedlemNummer, @MedlemIndmeldDato, "& _ 
                "@MedlemUdmeldDato, @MedlemNavn, @FakturaMedlemIdent)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            ' Current row version: the values the caller has set are the ones inserted.
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemIndmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemUdmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemNavn", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Overwrites the editable columns only if the stored row still matches every original
            ' value, using the same WHERE pattern as the delete command.
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' MedlemIdent is only in the WHERE clause, so an update never changes a row's key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Medlemmer] SET [MedlemNummer] = @MedlemNummer, [MedlemIndmeldDato] = @Med"& _ 
                "lemIndmeldDato, [MedlemUdmeldDato] = @MedlemUdmeldDato, [MedlemNavn] = @MedlemNa"& _ 
                "vn, [FakturaMedlemIdent] = @FakturaMedlemIdent WHERE (([MedlemIdent] = @Original"& _ 
                "_MedlemIdent) AND ((@IsNull_MedlemNummer = 1 AND [MedlemNummer] IS NULL) OR ([Me"& _ 
                "dlemNummer] = @Original_MedlemNummer)) AND ((@IsNull_MedlemIndmeldDato = 1 AND ["& _ 
                "MedlemIndmeldDato] IS NULL) OR ([MedlemIndmeldDato] = @Original_MedlemIndmeldDat"& _ 
                "o)) AND ((@IsNull_MedlemUdmeldDato = 1 AND [MedlemUdmeldDato] IS NULL) OR ([Medl"& _ 
                "emUdmeldDato] = @Original_MedlemUdmeldDato)) AND ((@IsNull_MedlemNavn = 1 AND [M"& _ 
                "edlemNavn] IS NULL) OR ([MedlemNavn] = @Original_MedlemNavn)) AND ((@IsNull_Fakt"& _ 
                "uraMedlemIdent = 1 AND [FakturaMedlemIdent] IS NULL) OR ([FakturaMedlemIdent] = "& _ 
                "@Original_FakturaMedlemIdent)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            ' The first five parameters carry the new values from the Current version; SqlClient
            ' binds by name, so their order in the collection does not have to match the SQL text.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemIndmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemUdmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemNavn", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The remaining parameters come from the Original version and feed the concurrency
            ' check in the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemNummer", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNummer", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemIndmeldDato", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemIndmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemIndmeldDato", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemUdmeldDato", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemUdmeldDato", System.Data.SqlDbType.SmallDateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemUdmeldDato", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_MedlemNavn", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MedlemNavn", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "MedlemNavn", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FakturaMedlemIdent", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FakturaMedlemIdent", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only created here, not opened; the adapter opens a closed
            ' connection for each Fill or Update and closes it again afterwards.
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.Conn
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In VB the array bound is the upper index, so (0) gives exactly one slot.
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The query returns all six mapped columns but only rows whose MedlemIdent equals the
            ' parameter; ChrW(13) and ChrW(10) are just line breaks inside the SQL text.
            Me._commandCollection(0).CommandText = "SELECT     MedlemIdent, MedlemNummer, MedlemIndmeldDato, MedlemUdmeldDato, Med"& _ 
                "lemNavn, FakturaMedlemIdent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Medlemmer"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (MedlemIden"& _ 
                "t = @MedlemIdent)"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            ' The size of 4 is the byte width of an Int.
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@MedlemIdent", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "MedlemIdent", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsUdmeldMedlem.MedlemmerDataTable, ByVal MedlemIdent As Integer) As Integer
            ' The select command is attached to the shared adapter on every call, so the adapter
            ' built for updates also serves reads.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Parameter 0 is @MedlemIdent, the only parameter the select command defines.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MedlemIdent,Integer)
            ' With ClearBeforeFill true, a call that finds no match leaves the table empty rather
            ' than still holding rows from an earlier call.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added or refreshed, which is 0 when no stored
            ' row has the given MedlemIdent.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsUdmeldMedlem.MedlemmerDataTable) As Integer
            ' The adapter runs the insert, update or delete command for each Added, Modified or
            ' Deleted row and returns the total number of rows affected. If the UPDATE or DELETE
            ' matches no row because the stored values changed, the adapter raises a concurrency
            ' error.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsUdmeldMedlem) As Integer
            ' Only the dataset's table named Medlemmer is written; other tables in the dataset are
            ' ignored.
            Return Me.Adapter.Update(dataSet, "Medlemmer")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            ' Wraps the single row in an array so it takes the same path as the array overload; an
            ' Unchanged row runs no command and returns 0.
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            ' Rows are sent in array order, each with the command that matches its row state.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
