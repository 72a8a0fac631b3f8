'''<summary>
'''The membership card's rows (report Medlemskort.rdlc): one member (EnkeltMedlem) or every member
'''enrolled on the day (Medlemmer), each with the association's name, address and logo. Adapters in
'''dsMedlemskortTableAdapters.
'''</summary>
Partial Public Class dsMedlemskort
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("dsMedlemskort")
        Me.EnkeltMedlem = New EnkeltMedlemDataTable()
        Me.Medlemmer = New MedlemmerDataTable()
        MyBase.Tables.Add(Me.EnkeltMedlem)
        MyBase.Tables.Add(Me.Medlemmer)
    End Sub

    Public ReadOnly Property EnkeltMedlem() As EnkeltMedlemDataTable

    Public ReadOnly Property Medlemmer() As MedlemmerDataTable

    Public Class MedlemmerDataTable
        Inherits Global.IxdeRix.SimpleDataTable

        Public Sub New()
            Me.New("Medlemmer")
        End Sub

        Protected Sub New(ByVal name As String)
            MyBase.New(name, "MedlemNummer", GetType(Integer), "MedlemNavn", GetType(String), "MedlemAdresse", GetType(String), "MedlemStednavn", GetType(String),
                       "MedlemPostnr", GetType(String), "By", GetType(String), "StatusTekst", GetType(String), "LicensNavn", GetType(String),
                       "LicensAdresse1", GetType(String), "LicensAdresse2", GetType(String), "LicensPostNummer", GetType(String), "LicensMail", GetType(String),
                       "LicensWWW", GetType(String), "LicensBy", GetType(String), "LogoBillede", GetType(Byte()))
        End Sub
    End Class

    '''<summary>Same columns as Medlemmer.</summary>
    Public Class EnkeltMedlemDataTable
        Inherits MedlemmerDataTable

        Public Sub New()
            MyBase.New("EnkeltMedlem")
        End Sub
    End Class
End Class
