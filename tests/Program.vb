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
    Private Okno As Kolektor

    ''' <summary>Closes the window of the test before and starts a new one.</summary>
    Function Spust() As Kolektor
        Odpoved = Nothing
        If Okno IsNot Nothing Then Okno.Dispose()
        If Casovac IsNot Nothing Then Casovac.Dispose()
        Casovac = New Timer With {.Interval = 100}
        AddHandler Casovac.Tick, AddressOf Odpovez
        Casovac.Start()
        Okno = New Kolektor
        Okno.Show()
        Zpravy.Clear()
        Return Okno
    End Function

    Private Sub Odpovez(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf dialog Is Form1 Then
                CType(dialog.Controls("btnPokracuj"), Button).PerformClick()
            ElseIf dialog.GetType().Name = "MessageBoxForm" Then
                Zpravy.Add(Pole(dialog.GetType(), dialog, "msgbox_text"))
                dialog.Close()
            ElseIf Odpoved IsNot Nothing AndAlso Odpoved(dialog) Then
                Odpoved = Nothing
            End If
        Next
    End Sub

    ''' <summary>
    ''' Answers the next showing of one of the form's common dialogs as a user does: a file dialog
    ''' gets the path typed and its Save or Open pressed, or Cancel when no path is given; the
    ''' print dialog gets OK pressed.
    ''' </summary>
    Sub OdpovezDialogu(ByVal dialog As CommonDialog, Optional ByVal cesta As String = Nothing)
        Odpoved = Function(okno)
                      If okno IsNot Pole(GetType(CommonDialog), dialog, "form") Then Return False
                      If TypeOf dialog Is PrintDialog Then
                          CType(Pole(GetType(PrintDialog), dialog, "accept_button"), Button).PerformClick()
                      ElseIf cesta Is Nothing Then
                          CType(Pole(GetType(FileDialog), dialog, "cancelButton"), Button).PerformClick()
                      Else
                          CType(Pole(GetType(FileDialog), dialog, "fileNameComboBox"), ComboBox).Text = cesta
                          CType(Pole(GetType(FileDialog), dialog, "openSaveButton"), Button).PerformClick()
                      End If
                      Return True
                  End Function
    End Sub

    ''' <summary>Reads a private field of Mono's dialogs, which show no text or button otherwise.</summary>
    Private Function Pole(ByVal typ As Type, ByVal objekt As Object, ByVal jmeno As String) As Object
        Return typ.GetField(jmeno, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objekt)
    End Function
End Module
