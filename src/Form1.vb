''' <summary>
''' Whenever the price box changes, eight result boxes are refilled with that price scaled up or
''' down by 1%, 0.75%, 0.5% or 0.25%, each rounded to five decimal places. Double-clicking any
''' result box copies its value to the clipboard as text with a dot as the decimal separator.
''' Form1_Load routes double-clicks on each box's inner text box to the same copy handlers, so the
''' copy works whichever part is clicked.
''' </summary>
Public Class Form1

    Private Sub NumericUpDown_cena_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_cena.ValueChanged
        ' Each line converts the Decimal price to Double, multiplies, rounds to five places, then
        ' assigns back to Decimal, e.g. a price of 100 gives 101, 100.75, 100.5, 100.25, 99,
        ' 99.25, 99.5 and 99.75. A product outside a target box's Minimum or Maximum makes
        ' NumericUpDown throw.
        NumericUpDown_plus10.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 1.01, 5)
        NumericUpDown_plus75.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 1.0075, 5)
        NumericUpDown_plus5.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 1.005, 5)
        NumericUpDown_plus25.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 1.0025, 5)
        NumericUpDown_minus10.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 0.99, 5)
        NumericUpDown_minus75.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 0.9925, 5)
        NumericUpDown_minus5.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 0.995, 5)
        NumericUpDown_minus25.Value = Math.Round(Convert.ToDouble(NumericUpDown_cena.Value) * 0.9975, 5)
    End Sub

    ''' <summary>
    ''' The handlers get the inner text box as sender but never read it, since each reads its own
    ''' NumericUpDown's Value directly.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's NumericUpDown raises no DoubleClick of its own when double-clicked; only its inner
        ' text box, Controls(1), does. Hand that on to each box's own DoubleClick handler.
        AddHandler NumericUpDown_plus10.Controls(1).DoubleClick, AddressOf NumericUpDown_plus10_DoubleClick
        AddHandler NumericUpDown_plus75.Controls(1).DoubleClick, AddressOf NumericUpDown_plus75_DoubleClick
        AddHandler NumericUpDown_plus5.Controls(1).DoubleClick, AddressOf NumericUpDown_plus5_DoubleClick
        AddHandler NumericUpDown_plus25.Controls(1).DoubleClick, AddressOf NumericUpDown_plus25_DoubleClick
        AddHandler NumericUpDown_minus25.Controls(1).DoubleClick, AddressOf NumericUpDown_minus25_DoubleClick
        AddHandler NumericUpDown_minus5.Controls(1).DoubleClick, AddressOf NumericUpDown_minus5_DoubleClick
        AddHandler NumericUpDown_minus75.Controls(1).DoubleClick, AddressOf NumericUpDown_minus75_DoubleClick
        AddHandler NumericUpDown_minus10.Controls(1).DoubleClick, AddressOf NumericUpDown_minus10_DoubleClick
    End Sub

    Private Sub NumericUpDown_plus5_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_plus5.DoubleClick
        Dim result As String
        ' Assigning a Decimal to a String here converts implicitly with the current culture, so
        ' the text can hold a comma separator, e.g. "100,75", which the next line turns into
        ' "100.75".
        result = NumericUpDown_plus5.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)

    End Sub
    ''' <summary>
    ''' The remaining handlers repeat this pattern and differ only in which box they read; a new
    ''' result box needs its own handler here plus an AddHandler line in Form1_Load.
    ''' </summary>
    Private Sub NumericUpDown_minus5_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_minus5.DoubleClick
        Dim result As String
        result = NumericUpDown_minus5.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    Private Sub NumericUpDown_minus25_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_minus25.DoubleClick
        Dim result As String
        result = NumericUpDown_minus25.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    Private Sub NumericUpDown_plus25_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_plus25.DoubleClick
        Dim result As String
        result = NumericUpDown_plus25.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    Private Sub NumericUpDown_plus75_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_plus75.DoubleClick
        Dim result As String
        result = NumericUpDown_plus75.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    Private Sub NumericUpDown_plus10_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_plus10.DoubleClick
        Dim result As String
        result = NumericUpDown_plus10.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    Private Sub NumericUpDown_minus75_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_minus75.DoubleClick
        Dim result As String
        result = NumericUpDown_minus75.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub

    ''' <summary>
    ''' The copied text matches the value shown after the 0.99 factor and five-place rounding in the
    ''' ValueChanged handler.
    ''' </summary>
    Private Sub NumericUpDown_minus10_DoubleClick(sender As Object, e As EventArgs) Handles NumericUpDown_minus10.DoubleClick
        Dim result As String
        result = NumericUpDown_minus10.Value
        result = result.Replace(",", ".")
        Clipboard.Clear()
        Clipboard.SetText(result)
    End Sub
End Class
