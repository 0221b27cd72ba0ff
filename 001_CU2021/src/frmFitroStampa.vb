' Dialog that records a print sort order in variables declared outside this form. OK sets
' StampaOrdinario to True and sets CampoDOrdinamentoStampa to CF, COGNOME or ORDINEINTERNO,
' depending on which option is checked. Cancel leaves CampoDOrdinamentoStampa empty. Checking the
' internal-order option fills cmbRaggruppamento with the distinct ORDINEINTERNO values for the
' current frmModello ID.
Imports CU2021.basModulo
Public Class frmFitroStampa

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        StampaOrdinario = True
        ' If none of the three options is checked, CampoDOrdinamentoStampa keeps whatever value it
        ' had before, while CampoOrdinamentoDaStampare is always reset to empty.
        CampoOrdinamentoDaStampare = ""
        If optOrdineCF.Checked = True Then
            CampoDOrdinamentoStampa = "CF"
        End If
        If Me.optOrdineCognome.Checked = True Then
            CampoDOrdinamentoStampa = "COGNOME"
        End If
        If Me.optOrdineCI.Checked = True Then
            CampoDOrdinamentoStampa = "ORDINEINTERNO"
            ' The combo's first entry, Tutti, carries an empty value, so picking it leaves
            ' CampoOrdinamentoDaStampare empty just like the other two sort orders.
            CampoOrdinamentoDaStampare = Me.cmbRaggruppamento.SelectedValue
        End If
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        CampoDOrdinamentoStampa = ""
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub optOrdineCI_CheckedChanged(sender As Object, e As EventArgs) Handles optOrdineCI.CheckedChanged
        If optOrdineCI.Checked = True Then
            Me.cmbRaggruppamento.Enabled = True
            Me.cmbRaggruppamento.Items.Clear()
            Me.cmbRaggruppamento.Items.Add("Tutti", "")
            Dim Mris As New ADODB.Recordset
            ' The ID goes through Val and CLng, so non-numeric label text becomes 0, and GROUP BY
            ' returns each internal order once, sorted.
            Call Mris.Open("SELECT ORDINEINTERNO FROM D WHERE ID=" & CLng(Val(frmModello.lblID.Text)) & " GROUP BY ORDINEINTERNO ORDER BY ORDINEINTERNO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            Do While Not Mris.EOF
                If Not IsDBNull(Mris.Fields!ORDINEINTERNO.Value) Then
                    ' Null and blank orders are skipped, so every added entry has a non-empty
                    ' value and Tutti stays the only empty choice.
                    If Trim(Mris.Fields!ORDINEINTERNO.Value) <> "" Then
                        Me.cmbRaggruppamento.Items.Add(CStr(Mris.Fields!ORDINEINTERNO.Value), Mris.Fields!ORDINEINTERNO.Value)
                    End If
                End If
                Mris.MoveNext()
            Loop
            Mris.Close()
            ' Tutti is preselected, so accepting without picking a group selects the empty value.
            Me.cmbRaggruppamento.SelectedValue = ""

        Else
            ' Leaving the internal-order option disables the combo and also empties it, so the
            ' next check rebuilds it from the database.
            Me.cmbRaggruppamento.Enabled = False
            Me.cmbRaggruppamento.Items.Clear()
        End If

    End Sub
End Class
