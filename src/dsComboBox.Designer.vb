Option Strict Off
Option Explicit On

'''<summary>
'''Lists for combo boxes: a department's accounts of one fiscal year, and a department's fiscal years.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsComboBox
    Inherits Global.System.Data.DataSet

    Private tableKonti_Afdeling As Konti_AfdelingDataTable

    Private tableArsRegnskab_Afdeling As ArsRegnskab_AfdelingDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsComboBox"
        Me.tableKonti_Afdeling = New Konti_AfdelingDataTable()
        MyBase.Tables.Add(Me.tableKonti_Afdeling)
        Me.tableArsRegnskab_Afdeling = New ArsRegnskab_AfdelingDataTable()
        MyBase.Tables.Add(Me.tableArsRegnskab_Afdeling)
    End Sub

    Public ReadOnly Property Konti_Afdeling() As Konti_AfdelingDataTable
        Get
            Return Me.tableKonti_Afdeling
        End Get
    End Property

    Public ReadOnly Property ArsRegnskab_Afdeling() As ArsRegnskab_AfdelingDataTable
        Get
            Return Me.tableArsRegnskab_Afdeling
        End Get
    End Property

    Public Class Konti_AfdelingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Konti_Afdeling")
            Me.Columns.Add("KontoIdent", GetType(Integer))
            Me.Columns.Add("Konto", GetType(String))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Konti_AfdelingDataTable()
        End Function
    End Class

    Public Class ArsRegnskab_AfdelingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ArsRegnskab_Afdeling")
            Me.Columns.Add("ArsRegnskabIdent", GetType(Integer))
            Me.Columns.Add("ArsRegnskabNavn", GetType(String))
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArsRegnskab_AfdelingDataTable()
        End Function
    End Class
End Class

Namespace dsComboBoxTableAdapters

    '''<summary>The accounts (not the headings) of the department's fiscal year, as "number name".</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class Konti_AfdelingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT KontoPlan.KontoIdent, CONVERT(nvarchar(10), KontoPlan.KontoNummer) + ' ' + KontoPlan.KontoNavn AS Konto" & vbCrLf & _
                        "FROM KontoPlan INNER JOIN ArsRegnskab ON KontoPlan.ArsRegnskab = ArsRegnskab.ArsRegnskabIdent" & vbCrLf & _
                        "WHERE (ArsRegnskab.AfdelingID = @AfdelingID) AND (KontoPlan.ArsRegnskab = @RegnskabID) AND (KontoPlan.DriftFinans <> 0)" & vbCrLf & _
                        "ORDER BY KontoPlan.KontoNummer", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
                    Me._adapter.SelectCommand.Parameters.Add("@RegnskabID", Global.System.Data.SqlDbType.Int)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsComboBox.Konti_AfdelingDataTable, ByVal AfdelingID As Integer, ByVal RegnskabID As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = AfdelingID
            Me.Adapter.SelectCommand.Parameters(1).Value = RegnskabID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ArsRegnskab_AfdelingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Public Property ClearBeforeFill() As Boolean = true

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.SqlClient.SqlConnection(Global.IxdeRix.My.MySettings.Default.Conn)
                End If
                Return Me._connection
            End Get
        End Property

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ArsRegnskabIdent, ArsRegnskabNavn FROM ArsRegnskab WHERE (AfdelingID = @AfdelingID) ORDER BY FraDato", Me.Connection)
                    Me._adapter.SelectCommand.Parameters.Add("@AfdelingID", Global.System.Data.SqlDbType.Int)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As dsComboBox.ArsRegnskab_AfdelingDataTable, ByVal AfdelingID As Integer) As Integer
            Me.Adapter.SelectCommand.Parameters(0).Value = AfdelingID
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
