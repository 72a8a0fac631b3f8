' Edits the single association record: on load it points both table adapters at the configured
' connection string, fills postal towns and the association table, and either adds a new row or
' shows the stored logo. The logo checkbox and file picker swap the picture box image and put the
' chosen path in LogoTextBox. Saving commits pending edits, writes the dataset back, and closes
' with OK.
Option Explicit On
Option Strict On
Public Class formSetupForening
    Private Sub formSetupForening_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before each Fill so both adapters read from the database named in the settings.
        Me.PostbyTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PostbyTableAdapter.Fill(Me.DsForeningStamData.Postby)
        Me.ForeningTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.ForeningTableAdapter.Fill(Me.DsForeningStamData.Forening)
        ' With no stored record, a new row carrying the license ident is added in memory; it
        ' reaches the database only when Gem is clicked.
        If Me.DsForeningStamData.Forening.Rows.Count = 0 Then
            Dim nyRække As dsForeningStamData.ForeningRow = Me.DsForeningStamData.Forening.NewForeningRow()
            nyRække.LicensIdent = My.Settings.ForeningIdent
            Me.DsForeningStamData.Forening.AddForeningRow(nyRække)

        Else
            ' DBNull.ToString gives an empty string, so a null logo already stops at this check.
            If Not DsForeningStamData.Forening.Rows(0).Item("Logo").ToString = String.Empty Then
                If Not IsDBNull(DsForeningStamData.Forening.Rows(0).Item("Logo")) Then
                    Try
                        ' A missing file leaves the picture empty while the box is still ticked;
                        ' other load errors are not caught here.
                        Me.PictureBox1.Image = System.Drawing.Image.FromFile(DsForeningStamData.Forening.Rows(0).Item("Logo").ToString)
                    Catch ex As System.IO.FileNotFoundException
                    End Try
                    CheckBoxLogo.Checked = True
                End If
            End If
        End If
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' Validate and EndEdit push pending control edits into the row before Update writes
        ' inserts and changes.
        Me.Validate()
        Me.ForeningBindingSource.EndEdit()
        Me.ForeningTableAdapter.Update(Me.DsForeningStamData)
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub ButtonLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogo.Click
    End Sub

    Private Sub ButtonGetLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetLogo.Click

        SelectLogo.Filter = "Image Files|*.gif;*.jpg;*.png;*.bmp"
        SelectLogo.FileName = ""
        If SelectLogo.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim gammelLogo As System.Drawing.Image = PictureBox1.Image
            ' The new image is loaded before the old one is disposed, so the picture box never
            ' shows a disposed image.
            PictureBox1.Image = System.Drawing.Image.FromFile(SelectLogo.FileName)
            If gammelLogo IsNot Nothing Then gammelLogo.Dispose()
            LogoTextBox.Text = SelectLogo.FileName
        End If
    End Sub


    Private Sub CheckBoxLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxLogo.CheckedChanged
        ' Ticking only re-enables the picker, while unticking clears the picture and the path.
        If CheckBoxLogo.Checked Then
            ButtonGetLogo.Enabled = True
        Else
            Dim gammelLogo As System.Drawing.Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            If gammelLogo IsNot Nothing Then gammelLogo.Dispose()
            LogoTextBox.Text = String.Empty
            ButtonGetLogo.Enabled = False
        End If

    End Sub


End Class
