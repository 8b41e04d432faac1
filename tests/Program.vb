Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the main window as the program does and answers its modal dialogs from a timer:
''' Form1's "Next...", every message box (its text is kept in Zpravy) and, through Odpoved,
''' any other dialog a test expects.
''' </summary>
Module Program
    Public Zpravy As New List(Of String)
    Public Odpoved As Func(Of Form, Boolean)
    Private Casovac As Timer

    Function Spust() As Kolektor
        Odpoved = Nothing
        If Casovac IsNot Nothing Then Casovac.Dispose()
        Casovac = New Timer With {.Interval = 100}
        AddHandler Casovac.Tick, AddressOf Odpovez
        Casovac.Start()
        Dim okno As New Kolektor
        okno.Show()
        Zpravy.Clear()
        Return okno
    End Function

    Private Sub Odpovez(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf dialog Is Form1 Then
                CType(dialog.Controls("btnPokracuj"), Button).PerformClick()
            ElseIf dialog.GetType().Name = "MessageBoxForm" Then
                Zpravy.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
                dialog.Close()
            ElseIf Odpoved IsNot Nothing AndAlso Odpoved(dialog) Then
                Odpoved = Nothing
            End If
        Next
    End Sub

End Module
