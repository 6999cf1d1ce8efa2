''' <summary>
''' Computes the UBRR divider in normal mode (clock divided by 16) and double-speed mode (clock
''' divided by 8), then shows the achieved baud rate and its percent error for each mode. The button
''' handler checks that both combo box entries are positive numbers and then calls CalBaudrate.
''' CalBaudrate fills each mode's boxes, or reports a divider outside 0 to 4095 through ValueError.
''' Changing the selection in either combo box runs the same path again.
''' </summary>
Public Class frmCalculateBaudrate

    Private Sub frmCalculateBaudrate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting both size limits to the designer size keeps the form from being resized.
        MaximumSize = Size
        MinimumSize = Size


    End Sub

    Private Sub btnCalBaudrate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalBaudrate.Click

        If IsNothing(cmbFrequency.Text) Or IsNothing(cmbBaudrate.Text) Then Exit Sub

        If IsNumeric(cmbFrequency.Text) AndAlso IsNumeric(cmbBaudrate.Text) AndAlso CDbl(cmbFrequency.Text) > 0 AndAlso CDbl(cmbBaudrate.Text) > 0 Then
            CalBaudrate()
        Else
            EntryError()
        End If


    End Sub
    Private Sub CalBaudrate()


        Dim Mode() As String = New String() {"Normal", "Doppel"}

        Dim UBRRErrHinw() As String = New String() {"UBRR Wert im  Speed Modus darf mindestens Null betragen! Sie müssen die Frequenz erhöhen oder die Baudrate verkleinern!", "UBRR Wert im  Speed Modus darf maximal 4095 betragen! Sie müssen die Frequenz verringern oder die Baudrate vergrößern!"}

        ' CInt rounds to the nearest integer: 16000000 Hz at 9600 baud gives 103.17, so the
        ' divider is 103, the real rate is 9615.38 and the error is about 0.16 percent.
        Dim wert As Integer = CInt(CDbl(cmbFrequency.Text) / CDbl(cmbBaudrate.Text) / 16 - 1)

        ' A value out of range leaves the mode's boxes empty, not showing the last result.
        txtUBRRValueNSM.Clear()
        txtRealBautrateNSM.Clear()
        txtBaudrateErrorNSM.Clear()
        If wert < 0 Then
            ValueError(UBRRErrHinw(0), Mode(0))
        ElseIf wert > 4095 Then
            ValueError(UBRRErrHinw(1), Mode(0))
        Else
            txtUBRRValueNSM.Text = CStr(wert)
            txtRealBautrateNSM.Text = CStr(CSng(CDbl(cmbFrequency.Text) / 16 / (wert + 1)))
            ' The error is computed from the displayed Single value, so it matches the rate shown
            ' in the box.
            txtBaudrateErrorNSM.Text = CStr(CSng(((CDbl(txtRealBautrateNSM.Text) / CDbl(cmbBaudrate.Text)) - 1) * 100))
        End If


        ' With the same inputs this gives 207.33, so the double-speed divider is 207.
        Dim wert2 As Integer = CInt(CDbl(cmbFrequency.Text) / CDbl(cmbBaudrate.Text) / 8 - 1)


        txtUBRRValueDSM.Clear()
        txtRealBautrateDSM.Clear()
        txtBaudrateErrorDSM.Clear()
        If wert2 < 0 Then
            ValueError(UBRRErrHinw(0), Mode(1))

        ElseIf wert2 > 4095 Then
            ValueError(UBRRErrHinw(1), Mode(1))
        Else
            txtUBRRValueDSM.Text = CStr(wert2)
            txtRealBautrateDSM.Text = CStr(CSng((CDbl(cmbFrequency.Text) / 8 / (wert2 + 1))))
            txtBaudrateErrorDSM.Text = CStr(CSng(((CDbl(txtRealBautrateDSM.Text) / CDbl(cmbBaudrate.Text)) - 1) * 100))
        End If

    End Sub

    Private Sub EntryError()

        MsgBox("Sie müssen einen Ausdruck eingeben, der eine Zahl, die auch nichtgleich Null sein darf, darstellt!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Entry Error")

    End Sub
    Private Sub ValueError(ByVal OnValErr As String, ByVal Mode As String)

        ' Index 13 falls right after "UBRR Wert im ", so the mode name lands just before "Speed".
        OnValErr = OnValErr.Insert(13, Mode)

        MsgBox(OnValErr, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Value Error")

    End Sub

    Private Sub cmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFrequency.SelectedIndexChanged, cmbBaudrate.SelectedIndexChanged


        ' Any exception from the recalculation is discarded, so a selection change never raises
        ' one.
        Try
            btnCalBaudrate_Click(sender, e)

            'cmbBaudrate muss beschrieben sein, sonst nur Fehlerbehandlung
        Catch ex As Exception

        End Try


    End Sub
End Class
