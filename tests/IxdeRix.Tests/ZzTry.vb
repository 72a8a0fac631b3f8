Partial Public Class KontoPlanTests
    <Fact>
    Public Sub ZzTry()
        TestDb.NewCustomerDb()
        TestDb.Exec("INSERT INTO System (LicensIdent, LicensNavn) VALUES ('T1', 'Roklubben')")
        TestDb.Exec("INSERT INTO Afdeling (AfdelingNavn) VALUES ('Kajak')")
        Dim y = NewYear("2026")
        AddKonto(y, 0, 0, 1000, "Indtaegter", 0)
        AddKonto(y, 0, 12, 5000, "Bank", 2)
        AddKonto(y, 0, 13, 5100, "Kasse", 2)
        MapFasteKonti(y)
        TestDb.BehindLogin(1, y)
        Dim w = TestDb.MainWindow()
        w.OpsætningToolStripMenuItem.PerformClick()
        Dim slut = Date.Now.AddSeconds(CInt(Environment.GetEnvironmentVariable("TRYSECS")))
        Do While Date.Now < slut AndAlso Not w.IsDisposed
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Console.WriteLine("FASTE: " & String.Join("/", TestDb.Table("SELECT FastKonto, KontoIdent FROM KontoPlanFastKontoOpsatning ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1))))
    End Sub
End Class
