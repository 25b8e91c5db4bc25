''' <summary>
''' Answers the modal dialogs that a handler opens, as a user would: a timer on the form's thread
''' ticks inside the dialog's message loop and hands the dialog to the test.
''' </summary>
Public Module Dialogs
    ''' <summary>
    ''' Runs Action; when a form other than Owner shows, OnDialog gets it. Returns that form's
    ''' caption, or Nothing when no dialog showed.
    ''' </summary>
    Public Function Answer(ByVal Owner As Form, ByVal Action As Action, ByVal OnDialog As Action(Of Form)) As String
        Dim Caption As String = Nothing
        Dim Ticker As New Timer()
        Ticker.Interval = 200
        AddHandler Ticker.Tick, Sub()
                                    For Each Shown As Form In Application.OpenForms
                                        If Shown IsNot Owner AndAlso Shown.Visible Then
                                            Ticker.Stop()
                                            Caption = Shown.Text
                                            OnDialog(Shown)
                                            Exit For
                                        End If
                                    Next
                                End Sub
        Ticker.Start()
        Try
            Action()
        Finally
            Ticker.Dispose()
        End Try
        Return Caption
    End Function

    ''' <summary>
    ''' Types FileName into a file dialog's name box and presses its Open or Save button.
    ''' </summary>
    Public Sub Choose(ByVal Dialog As Form, ByVal FileName As String)
        For Each Ctl As Control In Dialog.Controls
            Dim Box As ComboBox = TryCast(Ctl, ComboBox)
            If Box IsNot Nothing AndAlso Box.DropDownStyle = ComboBoxStyle.DropDown Then Box.Text = FileName
        Next
        Dialog.AcceptButton.PerformClick()
    End Sub

    Public Sub Cancel(ByVal Dialog As Form)
        Dialog.CancelButton.PerformClick()
    End Sub
End Module
