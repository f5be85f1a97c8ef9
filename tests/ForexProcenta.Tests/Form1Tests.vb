''' <summary>
''' Tests drive Form1 directly: they set the open-price box, read eight derived price boxes by
''' control name, check the title and icon, and raise the double-click handler through reflection to
''' check the clipboard text under two cultures.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Find searches only the form's direct children, and index 0 throws if no box has the name.
    ''' </summary>
    Private Shared Function Box(form As Form1, name As String) As NumericUpDown
        Return CType(form.Controls.Find(name, False)(0), NumericUpDown)
    End Function

    Private Shared Sub AssertPrices(form As Form1, ParamArray expected As Decimal())
        ' Expected values match these names by position, highest to lowest, so at 1.1 the plus75
        ' box holds 1.1 × 1.0075 = 1.10825.
        Dim names As String() = {"plus10", "plus75", "plus5", "plus25", "minus25", "minus5", "minus75", "minus10"}
        For i As Integer = 0 To names.Length - 1
            Assert.Equal(expected(i), Box(form, "NumericUpDown_" & names(i)).Value)
        Next
    End Sub

    <Fact>
    Public Sub StartsWithTitleAndIcon()
        Using form As New Form1()
            Assert.Equal("ForexPercentage", form.Text)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub OpenPriceFillsEightPrices()
        Using form As New Form1()
            Box(form, "NumericUpDown_cena").Value = 1.1D
            AssertPrices(form, 1.111D, 1.10825D, 1.1055D, 1.10275D, 1.09725D, 1.0945D, 1.09175D, 1.089D)
            ' The top of the open price's range fits the upper boxes.
            Box(form, "NumericUpDown_cena").Value = 1000D
            AssertPrices(form, 1010D, 1007.5D, 1005D, 1002.5D, 997.5D, 995D, 992.5D, 990D)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickCopiesPriceWithDot()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Using form As New Form1()
            form.Show()
            Box(form, "NumericUpDown_cena").Value = 1.1D
            ' OnDoubleClick is protected, so NonPublic reflection is needed to raise it without a
            ' mouse.
            Dim onDoubleClick As MethodInfo = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic)
            Try
                ' de-DE uses a comma as its decimal separator, yet the copied text must still use
                ' a dot.
                For Each name As String In {"en-US", "de-DE"}
                    Thread.CurrentThread.CurrentCulture = New CultureInfo(name)
                    ' Clearing first stops a value left from the previous culture from passing the
                    ' assertion.
                    Clipboard.Clear()
                    ' A real double-click under Mono raises DoubleClick on the box's inner text box only.
                    onDoubleClick.Invoke(Box(form, "NumericUpDown_plus5").Controls(1), {EventArgs.Empty})
                    Assert.Equal("1.1055", Clipboard.GetText())
                Next
            Finally
                ' Restoring the culture in Finally keeps a failed assertion from leaving de-DE set
                ' for later tests.
                Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub
End Class
