Imports System.Windows.Forms
Imports Xunit

Public Class frmCalculateBaudrateTests

    <Fact>
    Public Sub CalculateGivesBothModesForTypedValues()
        ' BoxCloser is created first so its timer is already running when the form shows and any
        ' message box opens.
        Using closer As New BoxCloser(), frm As New frmCalculateBaudrate()
            frm.Show()
            frm.cmbFrequency.Text = "16000000"
            frm.cmbBaudrate.Text = "115200"
            ' With the outputs cleared, the asserts pass only if the click writes fresh values.
            frm.txtUBRRValueNSM.Clear()
            frm.txtUBRRValueDSM.Clear()

            frm.btnCalBaudrate.PerformClick()

            ' The expected values fit UBRR = f/(16·baud) − 1, rounded: 16000000/1843200 − 1 = 7.68
            ' → 8. The real rate is 16000000/(16·9) = 111111.1, and the error is 111111.1/115200 −
            ' 1 = −3.55 %.
            Assert.Equal("8", frm.txtUBRRValueNSM.Text)
            Assert.Equal(111111.1, CDbl(frm.txtRealBautrateNSM.Text), 1)
            Assert.Equal(-3.55, CDbl(frm.txtBaudrateErrorNSM.Text), 2)
            ' Double speed divides by 8 instead of 16: 16.36 → 16, 16000000/(8·17) = 117647.1,
            ' error +2.12 %.
            Assert.Equal("16", frm.txtUBRRValueDSM.Text)
            Assert.Equal(117647.1, CDbl(frm.txtRealBautrateDSM.Text), 1)
            Assert.Equal(2.12, CDbl(frm.txtBaudrateErrorDSM.Text), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingFromTheListsRecalculates()
        Using closer As New BoxCloser(), frm As New frmCalculateBaudrate()
            frm.Show()
            ' Setting SelectedItem alone recalculates; 51 and 103 fit 8 MHz at 9600 baud.
            frm.cmbFrequency.SelectedItem = "8000000"
            Assert.Equal("51", frm.txtUBRRValueNSM.Text)
            Assert.Equal("103", frm.txtUBRRValueDSM.Text)

            frm.cmbBaudrate.SelectedItem = "38400"

            Assert.Equal("12", frm.txtUBRRValueNSM.Text)
            Assert.Equal("25", frm.txtUBRRValueDSM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EntryErrorForTextOrZeroLeavesTheResults()
        Using closer As New BoxCloser(), frm As New frmCalculateBaudrate()
            frm.Show()
            closer.Boxes.Clear()

            frm.cmbFrequency.Text = "abc"
            frm.btnCalBaudrate.PerformClick()
            frm.cmbFrequency.Text = "4000000"
            frm.cmbBaudrate.Text = "0"
            frm.btnCalBaudrate.PerformClick()

            Assert.Equal(2, closer.Boxes.Count)
            Assert.All(closer.Boxes, Sub(box) Assert.StartsWith("Entry Error: ", box))
            ' 25 and 51 fit 4 MHz at 9600 baud, so neither rejected entry may overwrite these
            ' results.
            Assert.Equal("25", frm.txtUBRRValueNSM.Text)
            Assert.Equal("51", frm.txtUBRRValueDSM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ValueErrorNamesEachModeOutOfRange()
        Using closer As New BoxCloser(), frm As New frmCalculateBaudrate()
            frm.Show()
            frm.cmbFrequency.Text = "18432000"
            ' The list is cleared after the frequency change, so only boxes caused by the new baud
            ' rate count.
            closer.Boxes.Clear()

            frm.cmbBaudrate.Text = "300"

            ' Normal speed gives 18432000/4800 − 1 = 3839, which fits under 4095. Double speed
            ' gives 18432000/2400 − 1 = 7679, which does not, so only that mode's fields are
            ' blanked.
            Assert.Equal({"Value Error: UBRR Wert im Doppel Speed Modus darf maximal 4095 betragen! Sie müssen die Frequenz verringern oder die Baudrate vergrößern!"}, closer.Boxes)
            Assert.Equal("3839", frm.txtUBRRValueNSM.Text)
            Assert.Equal("", frm.txtUBRRValueDSM.Text & frm.txtRealBautrateDSM.Text & frm.txtBaudrateErrorDSM.Text)

            frm.cmbFrequency.Text = "1000000"
            closer.Boxes.Clear()

            ' 1000000/14745600 − 1 ≈ −0.93 and 1000000/7372800 − 1 ≈ −0.86 are both below zero, so
            ' each mode raises its own box, normal speed first.
            frm.cmbBaudrate.Text = "921600"

            Assert.Equal(2, closer.Boxes.Count)
            Assert.StartsWith("Value Error: UBRR Wert im Normal Speed Modus darf mindestens Null", closer.Boxes(0))
            Assert.StartsWith("Value Error: UBRR Wert im Doppel Speed Modus darf mindestens Null", closer.Boxes(1))
            Assert.Equal("", frm.txtUBRRValueNSM.Text & frm.txtRealBautrateNSM.Text & frm.txtBaudrateErrorNSM.Text)
            Assert.Equal("", frm.txtUBRRValueDSM.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MainEndsWhenCloseIsClicked()
        ' CloseCalculator clicks Close once the modal dialog shows, which lets Main return.
        Using closer As New BoxCloser With {.CloseCalculator = True}
            Program.Main()
        End Using

        Assert.Empty(Application.OpenForms.OfType(Of frmCalculateBaudrate)())
    End Sub

End Class
