'''<summary>The department's cash-sale items: dsKatalog's Katalog table, filled with Abonnement cleared.</summary>
Partial Public Class KatalogKassesalg
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New("KatalogKassesalg")
        Me.Katalog = New dsKatalog.KatalogDataTable()
        MyBase.Tables.Add(Me.Katalog)
    End Sub

    Public ReadOnly Property Katalog() As dsKatalog.KatalogDataTable
End Class

Namespace KatalogKassesalgTableAdapters

    Public Class KatalogTableAdapter
        Inherits dsKatalogTableAdapters.KatalogTableAdapter

        Protected Overrides ReadOnly Property Abonnement() As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class TableAdapterManager
        Inherits dsKatalogTableAdapters.TableAdapterManager
    End Class
End Namespace
