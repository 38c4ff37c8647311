Imports Xunit
Imports RomanNumeralsConverter

Public Class RomanNumeralsConverterTests

    ''' <summary>
    ''' Every call reuses the one form, so the label keeps what the previous call left unless the
    ''' click replaces it.
    ''' </summary>
    Private Shared Function Convert(form As Form1, input As String) As String
        form.txtInput.Text = input
        form.cmdConvert.PerformClick()
        Return form.lblOutput.Text
    End Function

    <Fact>
    Public Sub NumberToNumeralAndOutOfRange()
        Using form As New Form1()
            form.Show()
            Assert.Equal("MCMXCIV", Convert(form, "1994"))
            Assert.Equal("MMMCMXCIX", Convert(form, "3999"))
            ' 3999 is accepted above; the empty box and 4000 both fail, and the label that showed
            ' "MMMCMXCIX" must end up empty.
            For Each entry In {"", "4000"}
                ' The message box is modal, so the click runs inside MessageBoxOf, which closes
                ' the box for it.
                Dim box = Dialogs.MessageBoxOf(Sub() Convert(form, entry))
                Assert.Equal("Number Out of Range", box.Caption)
                Assert.Equal("", form.lblOutput.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NumeralToNumberAndInvalidNumerals()
        Using form As New Form1()
            form.Show()
            ' Checking this option turns the conversion the other way and changes the output
            ' caption.
            form.optRomanToDecimal.Checked = True
            Assert.Equal("Decimal Equivalent:", form.lblOutputDesc.Text)
            Assert.Equal("1994", Convert(form, "MCMXCIV"))
            Assert.Equal("42", Convert(form, "XLII"))
            Dim box = Dialogs.MessageBoxOf(Sub() Convert(form, "IIII"))
            Assert.Equal("Invalid Roman Numeral String", box.Caption)
            Assert.Equal("'M', 'C', 'X', or 'I' may appear no more than three times in a row.", box.Text)
            Assert.Equal("'I' cannot follow 'IV'.", Dialogs.MessageBoxOf(Sub() Convert(form, "IVI")).Text)
            Assert.Equal("", form.lblOutput.Text)
        End Using
    End Sub
End Class
