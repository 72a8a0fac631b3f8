'''<summary>The member that FormGenindmeld enrols again (adapter in dsGenindmeldTableAdapters).</summary>
Partial Public Class dsGenindmeld
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsGenindmeld")
        Me.Medlemmer = New MedlemmerDataTable()
        MyBase.Tables.Add(Me.Medlemmer)
    End Sub

    Public ReadOnly Property Medlemmer() As MedlemmerDataTable

    Public Class MedlemmerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            MyBase.New("Medlemmer", "MedlemIdent", GetType(Integer), "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String),
                       "MedlemIndmeldDato", GetType(Date), "MedlemUdmeldDato", GetType(Date))
        End Sub
    End Class
End Class
