''' <summary>
''' MDI main window. It keeps one instance of each child window in the fields below, so a menu click
''' either creates that window or brings the existing one forward.
''' </summary>
Public Class formIxdeRix
    Dim gemUserID As Integer
    Dim frmMedlem As Medlem
    Dim frmKatalog As Katalog
    Dim frmRegnskab As Regnskab
    Dim frmKasseKladde As KasseKladde
    Dim frmKontoplan As KontoPlan
    Dim frmSetup As Setup
    Dim erLoggetInd As Boolean


    ''' <summary>
    ''' This runs on every close, including the Me.Close in Load when the login dialog is not
    ''' confirmed.
    ''' </summary>
    Private Sub ixdeRix_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If erLoggetInd Then
            funcForening.closeLoginTime(My.Settings.UserID)
            funcForening.saveUserSettings(My.Settings.UserID)
        End If
    End Sub

    Private Sub ixdeRix_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim frmLogin As New formLogin
        ' Everything below needs a confirmed login, because it reads My.Settings.UserID and the
        ' user's settings.
        If frmLogin.ShowDialog() = DialogResult.OK Then
            'ixdeRix kan kun starte efter at brugen er logget ind.
            funcForening.setLoginTime(My.Settings.UserID)
            erLoggetInd = True
            funcForening.getUserSettings(My.Settings.UserID)
            ' The connection string must be set before Fill. The designer creates the adapter
            ' without one.
            SystemTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
            SystemTableAdapter.Fill(DsForeningStamData.Forening)
            ' Catalogue, accounts and cash journal need existing current accounts. Both branches
            ' set Enabled explicitly, since the designer leaves these items enabled.
            If funcArsRegnskab.existsRegnskab(My.Settings.currRegnskab) Then
                KatalogToolStripMenuItem.Enabled = True
                RegnskabToolStripMenuItem.Enabled = True
                KassekladdeToolStripMenuItem.Enabled = True
                Dim sAfdeling As New IxdeRix.dsAfdelingTableAdapters.AfdelingTableAdapter
                sAfdeling.Connection.ConnectionString = evtaNor.Settings.rdConnStr
                ' The CPR display flag is read per current department. Without current accounts it
                ' falls back to False.
                My.Settings.VisCpr = sAfdeling.getVisCpr(My.Settings.currAfdeling)
                sAfdeling.Dispose()
            Else
                KatalogToolStripMenuItem.Enabled = False
                RegnskabToolStripMenuItem.Enabled = False
                KassekladdeToolStripMenuItem.Enabled = False
                My.Settings.VisCpr = False
            End If
            ' The title has the form "ProgramNavn - association - Afdeling: department - Regnskab:
            ' accounts".
            Me.Text = My.Settings.ProgramNavn & " - " & funcForening.lookupForeningNavn() & " - Afdeling: " & funcForening.getAfdelingNavn(My.Settings.currAfdeling) & " - Regnskab: " & funcForening.lookupRegnskabNavn(My.Settings.currRegnskab)
        Else
            ' Closing from Load means the main window is never shown.
            Me.Close()
        End If
    End Sub

    Private Sub MedlemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MedlemToolStripMenuItem.Click
        ' A second click maximises and activates the existing window instead of opening another.
        If frmMedlem Is Nothing OrElse frmMedlem.IsDisposed Then
            frmMedlem = New Medlem
            frmMedlem.soegMedlem = 0
            frmMedlem.MdiParent = Me
            ' Shown before it is maximised, here and in the items below: Mono raises Activated when a child not yet
            ' shown is maximised, before its Load has set the connections that its Activated handler fills with,
            ' and then no more when the child is brought back from the menu once one of its controls had the focus.
            ' With a binding context of its own, here and below: under Mono a child shown after another takes the main
            ' window's without telling its controls, whose lists and grids then never bind to their sources.
            frmMedlem.BindingContext = New BindingContext
            frmMedlem.Show()
            frmMedlem.WindowState = FormWindowState.Maximized
        Else
            ' Activated before it is maximised, here and below: Mono shows a child at its normal size once another is
            ' maximised, and maximises it again only as it comes to the front (maximised first, it kept that size).
            frmMedlem.Activate()
            frmMedlem.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub KatalogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KatalogToolStripMenuItem.Click
        If frmKatalog Is Nothing OrElse frmKatalog.IsDisposed Then
            frmKatalog = New Katalog
            frmKatalog.MdiParent = Me
            frmKatalog.BindingContext = New BindingContext
            frmKatalog.Show()
            frmKatalog.WindowState = FormWindowState.Maximized
        Else
            frmKatalog.Activate()
            frmKatalog.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub RegnskabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegnskabToolStripMenuItem.Click
        ' AppStarting shows while the child window is being created, and the cursor is reset after
        ' Show or Activate.
        Me.Cursor = Cursors.AppStarting
        If frmRegnskab Is Nothing OrElse frmRegnskab.IsDisposed Then
            frmRegnskab = New Regnskab
            frmRegnskab.MdiParent = Me
            frmRegnskab.BindingContext = New BindingContext
            frmRegnskab.Show()
            frmRegnskab.WindowState = FormWindowState.Maximized
        Else
            frmRegnskab.Activate()
            frmRegnskab.WindowState = FormWindowState.Maximized
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub KassekladdeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KassekladdeToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        If frmKasseKladde Is Nothing OrElse frmKasseKladde.IsDisposed Then
            frmKasseKladde = New KasseKladde
            frmKasseKladde.MdiParent = Me
            frmKasseKladde.BindingContext = New BindingContext
            frmKasseKladde.Show()
            frmKasseKladde.WindowState = FormWindowState.Maximized
        Else
            frmKasseKladde.Activate()
            frmKasseKladde.WindowState = FormWindowState.Maximized
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OpsætningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpsætningToolStripMenuItem.Click
        If frmSetup Is Nothing OrElse frmSetup.IsDisposed Then
            frmSetup = New Setup
            frmSetup.MdiParent = Me
            frmSetup.BindingContext = New BindingContext
            frmSetup.Show()
            frmSetup.WindowState = FormWindowState.Maximized
        Else
            frmSetup.Activate()
            frmSetup.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub KontoplanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KontoplanToolStripMenuItem.Click
        ' The chart of accounts of the current fiscal year.
        If frmKontoplan Is Nothing OrElse frmKontoplan.IsDisposed Then
            frmKontoplan = New KontoPlan
            frmKontoplan.parmKontoPlanArsRegnskab = My.Settings.currRegnskab
            frmKontoplan.MdiParent = Me
            frmKontoplan.BindingContext = New BindingContext
            frmKontoplan.Show()
            frmKontoplan.WindowState = FormWindowState.Maximized
        Else
            frmKontoplan.Activate()
            frmKontoplan.WindowState = FormWindowState.Maximized
        End If
    End Sub
    Private Sub AfdelingerToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmAfdelinger As New formSetupAfdeling
        frmAfdelinger.ShowDialog()
    End Sub

    Private Sub AfdelingerOgRegnskaberToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmAfd As New formSetupAfdeling
        frmAfd.ShowDialog()
    End Sub


    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New About_ixdeRix
        frmAbout.ShowDialog()
    End Sub

    Private Sub SendMailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendMailToolStripMenuItem.Click
    End Sub
    Private Sub AfslutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfslutToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
    End Sub
End Class
