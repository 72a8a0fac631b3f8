''' <summary>
''' Edits one member row: a new one, or an existing one picked by parmMedlemIdent. It works through
''' bound controls plus three date pickers that are handled by hand. Load points each table adapter
''' at the shared connection string, fills the lookup tables, then either adds a fresh row or
''' fetches the existing one, and copies its dates into the pickers. Saving checks the e-mail,
''' writes the pickers back into row 0, commits pending bound edits and sends the table to the
''' database. Every method works on row 0 of DsMedlem.Medlemmer.
''' </summary>
Public Class MedlemEdit

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        Dim atcount As Integer
        Try
            Dim atIndex As Integer
            Dim strlength As Integer
            ' The address is skipped only when it is empty and the billing method is not 2. With
            ' method 2 an empty address is checked too, and it fails because it holds no @.
            If (IsDBNull(EmailTextBox.Text) Or EmailTextBox.Text = "") And CInt(ComboBoxFaktureringsmetode.SelectedValue) <> 2 Then
            Else
                strlength = Len(EmailTextBox.Text)
                ' Check for @ in EmailTextBox
                For atIndex = 1 To strlength
                    If Mid(EmailTextBox.Text, atIndex, 1) = "@" Then
                        atcount += 1
                    End If
                Next
                If atcount <> 1 Then
                    MessageBox.Show("eMailadresse er ikke gyldig", evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            ' The date pickers have no data binding, so the row is written here before saving. An
            ' unchecked picker stores DBNull, and only the date part is kept.
            Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemIndmeldDato") = IIf(DateTimePickerIndmeldDato.Checked, DateTimePickerIndmeldDato.Value.Date, DBNull.Value)
            Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemUdmeldDato") = IIf(DateTimePickerUdmeldDato.Checked, DateTimePickerUdmeldDato.Value.Date, DBNull.Value)
            Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemFodselsDato") = IIf(DateTimePickerFodselsDato.Checked, DateTimePickerFodselsDato.Value.Date, DBNull.Value)

            ' Validate and EndEdit must run before Update so pending edits in the bound controls
            ' reach the row. Without them the last typed value could be left out of the save.
            Me.Validate()
            Me.MedlemmerBindingSource.EndEdit()

            ' Update sends the added or modified row to the database, so a row added in Load
            ' becomes an insert. DialogResult OK tells the caller that the save went through.
            Me.MedlemmerTableAdapter.Update(Me.DsMedlem.Medlemmer)
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ' Any failure, whether from the row writes or the database, is shown here, and the
            ' form stays open with its edits intact.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFortryd.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A value of -1 means a new member; any other value is the ident to load. It must be set
    ''' before the form loads, because Load reads it.
    ''' </summary>
    Public parmMedlemIdent As Integer

    Private Sub MedlemEdit_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub MedlemEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each adapter gets the shared connection string before any Fill, so all queries go to the
        ' same database.
        Me.MedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.LookupKoenTableAdapter2.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.LookupStatusTableAdapter2.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.KommunerTableAdapter1.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.PostbyTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.FakturaMedlemmerTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.SystemOpkrevningsMetodeTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        Me.MedlCheckTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        Me.PostbyTableAdapter.Fill(Me.DsMedlem.Postby)
        Me.SystemOpkrevningsMetodeTableAdapter.Fill(Me.DsMedlem.SystemOpkrevningsMetode)
        Me.FakturaMedlemmerTableAdapter.Fill(Me.DsMedlem.FakturaMedlemmer)
        Me.LookupStatusTableAdapter2.Fill(Me.DsMedlem.lookupStatus)
        Me.LookupKoenTableAdapter2.Fill(Me.DsMedlem.lookupKoen)
        Me.KommunerTableAdapter1.Fill(Me.DsMedlem.Kommuner)
        Me.MedlCheckTableAdapter.Fill(Me.DsMedlem.MedlCheck)

        ' The first MedlCheck row decides whether each extra checkbox is shown, and a null flag
        ' hides it. At least one row is expected, since Rows(0) throws on an empty table.
        If Not IsDBNull(Me.DsMedlem.MedlCheck.Rows(0)("MedlCheck1")) Then
            MedlCheck1CheckBox.Visible = DsMedlem.MedlCheck.Rows(0).Item("MedlCheck1")
        Else : MedlCheck1CheckBox.Visible = False
        End If

        If Not IsDBNull(Me.DsMedlem.MedlCheck.Rows(0)("MedlCheck2")) Then
            MedlCheck2CheckBox.Visible = DsMedlem.MedlCheck.Rows(0).Item("MedlCheck2")
        Else : MedlCheck2CheckBox.Visible = False
        End If

        If parmMedlemIdent = -1 Then
            ' foretag ny indsaettelse:      
            Me.Text = "Opret nyt medlem"
            Dim tmpMedlemmerTableRow As dsMedlem.MedlemmerRow
            tmpMedlemmerTableRow = Me.DsMedlem.Medlemmer.NewMedlemmerRow
            ' The new row gets the next number from funcMedlem, a FakturaMedlemIdent of 0 and both
            ' flags cleared. It is then added so the bound controls show it.
            tmpMedlemmerTableRow.Item("MedlemNummer") = funcMedlem.getNytMedlemNummer.ToString
            tmpMedlemmerTableRow.FakturaMedlemIdent = 0
            tmpMedlemmerTableRow.MedlCheck1 = False
            tmpMedlemmerTableRow.MedlCheck2 = False
            CheckBoxFakturerHosAnden.Checked = False
            Me.DsMedlem.Medlemmer.AddMedlemmerRow(tmpMedlemmerTableRow)
        Else
            ' redigér eksisterende:
            Me.Text = "Redigér medlem"
            Me.MedlemNummerTextBox.Enabled = False
            ' The edit path expects this Fill to return the member's row, because everything below
            ' reads row 0.
            Me.MedlemmerTableAdapter.Fill(Me.DsMedlem.Medlemmer, Me.parmMedlemIdent)
            ' A FakturaMedlemIdent of 0 disables the member combo and enables the method combo;
            ' any other value does the reverse. Changing Checked here runs
            ' CheckBoxFakturerHosAnden_CheckedChanged when the state actually changes, and that
            ' handler also writes to row 0.
            If Me.DsMedlem.Medlemmer(0).FakturaMedlemIdent = 0 Then
                ComboBoxFakturaMedlem.Enabled = False
                CheckBoxFakturerHosAnden.Checked = False
                ComboBoxFaktureringsmetode.Enabled = True
            Else
                ComboBoxFakturaMedlem.Enabled = True
                CheckBoxFakturerHosAnden.Checked = True
                ComboBoxFaktureringsmetode.Enabled = False
            End If

        End If

        ' Each picker mirrors a nullable date column. DBNull leaves it unchecked, while a value is
        ' copied in and checks it, matching how btnGem_Click writes the dates back.
        If IsDBNull(Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemIndmeldDato")) Then
            Me.DateTimePickerIndmeldDato.Checked = False
        Else
            Me.DateTimePickerIndmeldDato.Value = DsMedlem.Medlemmer.Rows(0).Item("MedlemIndmeldDato")
            Me.DateTimePickerIndmeldDato.Checked = True
        End If
        If IsDBNull(Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemUdmeldDato")) Then
            DateTimePickerUdmeldDato.Checked = False
        Else
            Me.DateTimePickerUdmeldDato.Value = DsMedlem.Medlemmer.Rows(0).Item("MedlemUdmeldDato")
            Me.DateTimePickerUdmeldDato.Checked = True
        End If
        If IsDBNull(Me.DsMedlem.Medlemmer.Rows(0).Item("MedlemFodselsDato")) Then
            DateTimePickerFodselsDato.Checked = False
        Else
            Me.DateTimePickerFodselsDato.Value = DsMedlem.Medlemmer.Rows(0).Item("MedlemFodselsDato")
            DateTimePickerFodselsDato.Checked = True
        End If
        ' The CPR box and its label are shown only when the VisCpr setting is on.
        MedlemCPRMaskedTextBox.Visible = My.Settings.VisCpr
        LabelMedlemCPR.Visible = My.Settings.VisCpr
    End Sub

    Private Sub CheckBoxFakturerHosAnden_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFakturerHosAnden.CheckedChanged
        Try
            ' Checking the box sets the row's OpkrevningsMetode and the method combo to 0 and
            ' enables the member combo. Unchecking sets FakturaMedlemIdent and the member combo to
            ' 0 instead. Each direction zeroes the field of the side being switched off.
            If CheckBoxFakturerHosAnden.Checked Then
                Me.DsMedlem.Medlemmer.Rows(0).Item("OpkrevningsMetode") = 0
                Me.ComboBoxFaktureringsmetode.SelectedValue = 0
                ComboBoxFakturaMedlem.Enabled = True
                ComboBoxFaktureringsmetode.Enabled = False
            Else
                Me.DsMedlem.Medlemmer.Rows(0).Item("FakturaMedlemIdent") = 0
                Me.ComboBoxFakturaMedlem.SelectedValue = 0
                ComboBoxFakturaMedlem.Enabled = False
                ComboBoxFaktureringsmetode.Enabled = True
            End If
        Catch ex As Exception
            ' The message names this handler so that an error raised during Load or a later click
            ' can be traced.
            MessageBox.Show("MedlemEdit.CheckBoxFakturerHosAnden_CheckedChanged:" & ex.Message, evtaNor.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MedlemNr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MedlemNummerTextBox.Validating

    End Sub

    Public Function MedlemNummerAnvendt(ByVal MedlemNummer As Integer) As Boolean
        MedlemNummerAnvendt = True
    End Function

End Class
