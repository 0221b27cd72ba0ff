''' <summary>Moves a payee's quadro G, H and L modules between frmModello's DataSets and the field variables.</summary>
Module basGestTabelle

    ''' <summary>
    ''' Fills the field variables of each quadro asked for from that payee's module; the variables
    ''' of a module that has no rows yet take the columns' defaults (empty).
    ''' </summary>
    Public Sub RiempiDatiHGL(ByVal Progressivo As Long, ByVal bH As Boolean, ByVal ModuloH As Integer, ByVal bG As Boolean, ByVal ModuloG As Integer, ByVal bL As Boolean, ByVal ModuloL As Integer)
        If bH Then LeggiCampi(frmModello.dsH.Tables("H"), Progressivo, ModuloH)
        If bG Then
            LeggiCampi(frmModello.dsG1.Tables("G1"), Progressivo, ModuloG)
            LeggiCampi(frmModello.dsG2.Tables("G2"), Progressivo, ModuloG)
            LeggiCampi(frmModello.dsG3.Tables("G3"), Progressivo, ModuloG)
        End If
        If bL Then LeggiCampi(frmModello.dsL.Tables("L"), Progressivo, ModuloL)
    End Sub

    Private Sub LeggiCampi(ByVal Tabella As DataTable, ByVal Progressivo As Long, ByVal Modulo As Integer)
        Dim Righe() As DataRow = Tabella.Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo)
        For Each Colonna As DataColumn In Tabella.Columns
            Dim Campo As Reflection.FieldInfo = Variabile(Colonna.ColumnName)
            If Campo Is Nothing Then Continue For
            Dim Valore As Object = If(Righe.Length > 0, Righe(0)(Colonna), Colonna.DefaultValue)
            Campo.SetValue(Nothing, Convert.ChangeType(Valore, Campo.FieldType))
        Next
    End Sub

    ''' <summary>The field variable of basModulo named as a column, or Nothing.</summary>
    Private Function Variabile(ByVal Nome As String) As Reflection.FieldInfo
        Return GetType(basModulo).GetField(Nome, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.IgnoreCase)
    End Function

    ''' <summary>
    ''' Copies each field variable into the column of the same name of a module row; a text never
    ''' set leaves the column's default.
    ''' </summary>
    Public Sub ScriviCampi(ByVal Riga As DataRow)
        For Each Colonna As DataColumn In Riga.Table.Columns
            Dim Campo As Reflection.FieldInfo = Variabile(Colonna.ColumnName)
            If Campo IsNot Nothing AndAlso Campo.GetValue(Nothing) IsNot Nothing Then Riga(Colonna) = Campo.GetValue(Nothing)
        Next
    End Sub

End Module
