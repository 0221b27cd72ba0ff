' Deletes the G module selected in udNModuliG for the current ProgressivoCU from tables G1, G2 and
' G3, then renumbers the remaining rows' MODULO field as consecutive values starting at 1.
' Afterwards it shrinks the module counter and refreshes the display.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    Dim ProgressivoCU As Long


    Private Sub cmdEliminaModuloG_Click(sender As System.Object, e As System.EventArgs) Handles cmdEliminaModuloG.Click
        On Error GoTo errori
        ''cancello l'eventuale presenza dei dati precedenti 
        Call frmModello.EliminaRecordG1(ProgressivoCU, Me.udNModuliG.Value)
        Call frmModello.EliminaRecordG2(ProgressivoCU, Me.udNModuliG.Value)
        Call frmModello.EliminaRecordG3(ProgressivoCU, Me.udNModuliG.Value)

        Dim dv As New BindingSource
        dv.DataSource = frmModello.dsG1
        dv.DataMember = "G1"
        ' The filter keeps only this CU's rows, so renumbering follows their order in the view.
        dv.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Dim dv1 As BindingSource
        Dim i As Integer
        Dim r As DataRowView
        For i = 0 To dv.Count - 1
            r = dv(i)
            r.BeginEdit()
            ' For example, if module 2 of 3 was deleted, the remaining modules 1 and 3 become 1
            ' and 2.
            r!MODULO = i + 1
            r.EndEdit()
        Next

        dv1 = New BindingSource
        dv1.DataSource = frmModello.dsG2
        dv1.DataMember = "G2"
        dv1.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        For j As Integer = 0 To dv1.Count - 1
            Dim r1 As DataRowView
            r1 = dv1(j)
            r1.BeginEdit()
            r1!MODULO = j + 1
            r1.EndEdit()
        Next
        dv1.DataSource = frmModello.dsG3
        dv1.DataMember = "G3"
        For j As Integer = 0 To dv1.Count - 1
            CType(dv1(j), DataRowView)!MODULO = j + 1
        Next

        ' The counter drops by one and moves to the last module, but never goes below 1.
        If udNModuliG.Maximum > 1 Then
            udNModuliG.Maximum -= 1
            udNModuliG.Value = udNModuliG.Maximum
        Else
            udNModuliG.Maximum = 1
            udNModuliG.Value = 1
        End If

        ' Called directly so the display reflects the new selection.
        Call udNModuliG_ValueChanged(Nothing, Nothing)

        Exit Sub
errori:
        ' Any result other than "N" resumes at the next statement, and "N" ends the application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloG_Click", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class
