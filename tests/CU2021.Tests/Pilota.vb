Imports System.Linq
Imports System.Reflection

''' <summary>
''' Acts as the user on the windows a test opens: each message box is read and answered in turn
''' (OK when no answer is queued), and a form of an awaited type gets its action once, even
''' inside a modal loop.
''' </summary>
Public Class Pilota
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 50}
    Public ReadOnly Messaggi As New List(Of String)
    Public ReadOnly Risposte As New Queue(Of DialogResult)
    Private ReadOnly Azioni As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly Visti As New HashSet(Of Form)
    Private Errore As Runtime.ExceptionServices.ExceptionDispatchInfo

    ''' <summary>Throws again what an action failed with (e.g. an assertion), once its window is gone.</summary>
    Public Sub Verifica()
        If Errore IsNot Nothing Then Errore.Throw()
    End Sub

    Public Sub New()
        Orologio.Start()
    End Sub

    Public Sub Quando(Of T As Form)(ByVal Azione As Action(Of T))
        Azioni.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Azione(CType(f, T))))
    End Sub

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Visti.Contains(Finestra) OrElse Not Finestra.Visible Then Continue For
            If Finestra.GetType().Name = "MessageBoxForm" Then
                Visti.Add(Finestra)
                Messaggi.Add(TestoMessaggio(Finestra))
                Finestra.DialogResult = If(Risposte.Count > 0, Risposte.Dequeue(), DialogResult.OK)
            Else
                Dim i As Integer = Azioni.FindIndex(Function(a) a.Key Is Finestra.GetType())
                If i < 0 Then Continue For
                Visti.Add(Finestra)
                Dim Azione As Action(Of Form) = Azioni(i).Value
                Azioni.RemoveAt(i)
                Finestra.BeginInvoke(Sub()
                                         Try
                                             Azione(Finestra)
                                         Catch Ex As Exception
                                             Errore = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Ex)
                                             Finestra.Dispose()
                                         End Try
                                     End Sub)
            End If
        Next
    End Sub

    Private Shared Function TestoMessaggio(ByVal Finestra As Form) As String
        For Each Campo As FieldInfo In Finestra.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If Campo.FieldType Is GetType(String) AndAlso Campo.GetValue(Finestra) IsNot Nothing Then Return CStr(Campo.GetValue(Finestra))
        Next
        Return Finestra.Text
    End Function

    ''' <summary>Raises a control's event (LostFocus, DoubleClick, ...) as the control itself does.</summary>
    Public Shared Sub Solleva(ByVal Controllo As Control, ByVal Evento As String, Optional ByVal Argomenti As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & Evento, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Controllo, {If(Argomenti, EventArgs.Empty)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class
