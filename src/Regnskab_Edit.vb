''' <summary>
''' A dialog that edits one accounting-year record, identified by parmRegnskab, which the caller
''' must set before the form loads. On load it fills that record and disables the period and VAT
''' fields when the record is marked closed. If the record has a parent, it ticks the copy checkbox,
''' and the checkbox handler fills the parent list for the record's department. Saving checks the
''' name, dates, postings outside the period, VAT and parent choice, then writes the row back and
''' closes with OK.
''' </summary>
Public Class Regnskab_Edit
    Public parmRegnskab As Integer
    Private Sub Regnskab_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Database connection
        ArsRegnskabTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr
        ArsRegnskab_AfdelingTableAdapter.Connection.ConnectionString = evtaNor.Settings.rdConnStr

        ' Everything below reads Rows(0), so an id with no matching row makes the form fail here.
        ArsRegnskabTableAdapter.Fill(Me.DsArsRegnskabEdit.ArsRegnskab, parmRegnskab)

        If DsArsRegnskabEdit.ArsRegnskab.Rows(0).Item("Afsluttet") Then
            FraDatoDateTimePicker.Enabled = False
            TildatoDateTimePicker.Enabled = False
            MomsPctTextBox.Enabled = False
            Label1.Visible = True
        End If

        ' IsDBNull is checked first because CInt on DBNull throws. Setting Checked raises
        ' CheckedChanged, which fills the parent list before the binding is read again.
        If Not IsDBNull(DsArsRegnskabEdit.ArsRegnskab.Rows(0).Item("Parent")) AndAlso CInt(DsArsRegnskabEdit.ArsRegnskab.Rows(0).Item("Parent")) > 0 Then
            cbKopierKontoplan.Checked = True
            ' Mono's combo box does not take the bound Parent again once CheckedChanged has filled its
            ' list, and SelectedValue stays Nothing: read the binding again.
            ParentComboBox.DataBindings(0).ReadValue()
        End If

        ' Set window header
        Me.Text &= " " & funcArsRegnskab.getRegnskabNavn(Me.parmRegnskab)

    End Sub

    Private Sub btnGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGem.Click
        ' Controls
        If ArsRegnskabNavnTextBox.Text = "" Then
            MsgBox("Regnskabsnavn skal udfyldes", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
            ArsRegnskabNavnTextBox.Focus()
            Exit Sub
        End If


        ' The comparison is strict, so equal From and To values are rejected as well.
        If FraDatoDateTimePicker.Value >= TildatoDateTimePicker.Value Then
            MsgBox("Fradato skal være mindre end Tildato", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
            FraDatoDateTimePicker.Focus()
            Exit Sub
        End If


        ' Er der nogle posteringer, der ligger udenfor de nye datoer?
        Dim antal As Integer = 0
        ' The query counts this accounting's postings that fall outside the new From–To range. Any
        ' nonzero count blocks the save, so a narrowed period cannot leave postings outside it.
        antal = ArsRegnskabTableAdapter.qPosteringerUderforDatoer(FraDatoDateTimePicker.Value, parmRegnskab, TildatoDateTimePicker.Value)

        If antal > 0 Then
            MsgBox("Der er posteringer, der er bogført uden for den angivne regnskabsperiode.", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
            FraDatoDateTimePicker.Focus()
            Exit Sub
        End If

        ' IsNumeric refuses text such as "abc"; zero passes, and only negative values are refused.
        If Not IsNumeric(MomsPctTextBox.Text) OrElse Val(MomsPctTextBox.Text) < 0 Then
            MsgBox("Momsprocent skal være positivt tal", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
            MomsPctTextBox.Focus()
            Exit Sub
        End If
        If Me.cbKopierKontoplan.Checked Then
            ' An empty choice can show up as either DBNull or Nothing, so both are tested.
            If IsDBNull(Me.ParentComboBox.SelectedValue) OrElse Me.ParentComboBox.SelectedValue Is Nothing Then
                MsgBox("Kopier Fra skal vælges", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
                Me.ParentComboBox.Focus()
                Exit Sub
            End If
            If Me.ParentComboBox.SelectedValue = parmRegnskab Then
                MsgBox("Kopier Fra kan ikke være regnskabet selv", vbInformation + vbOKOnly, evtaNor.Settings.constPROGRAMNAVN)
                Me.ParentComboBox.Focus()
                Exit Sub
            End If
        End If
        ' data
        ArsRegnskabBindingSource.EndEdit()
        ' EndEdit has already pushed the combo's bound value into the row; clearing Parent
        ' afterwards overrides it when copying is off.
        If Not Me.cbKopierKontoplan.Checked Then
            DsArsRegnskabEdit.ArsRegnskab.Rows(0).Item("Parent") = DBNull.Value
        End If

        ' Update data source
        ArsRegnskabTableAdapter.Update(DsArsRegnskabEdit.ArsRegnskab)

        DialogResult = Windows.Forms.DialogResult.OK

        ' Close form.
        Close()

    End Sub


    Private Sub cbKopierKontoplan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbKopierKontoplan.CheckedChanged
        If Me.cbKopierKontoplan.Checked Then
            ' The list holds only accountings with the edited record's AfdelingID.
            ArsRegnskab_AfdelingTableAdapter.Fill(Me.DsComboBox.ArsRegnskab_Afdeling, DsArsRegnskabEdit.ArsRegnskab.Rows(0).Item("AfdelingID"))
            Me.ParentComboBox.Enabled = True
        Else
            Me.ParentComboBox.Enabled = False
            ' Emptying the list when unchecked leaves no parent to select.
            Me.DsComboBox.ArsRegnskab_Afdeling.Clear()

        End If
    End Sub

End Class
