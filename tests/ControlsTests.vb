Imports System.Reflection

' The project's own controls: the number box and the owner-drawn combo.
Public Class ControlsTests

    ''' <summary>
    ''' ProcessCmdKey, OnLeave, the mouse handlers and OnDrawItem are protected, so the reflection
    ''' lookups need instance and non-public binding.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    <Fact>
    Public Sub MyTextBox_ClampsRoundsAndShowsTheValue()
        Dim box As New MyTextBox With {.MaxValue = 16, .MinValue = 1, .SuppressZeros = True}
        ' 40 is above MaxValue 16, so the value is clamped and the text shows the bound; -3 below
        ' MinValue likewise comes out as 1.
        box.NumericValue = 40
        Assert.Equal("16", box.Text)
        box.NumericValue = -3
        Assert.Equal(1.0, box.NumericValue)
        box.NumericValue = 2.5
        Assert.Equal("2.5", box.Text)
        ' With SuppressZeros on, 2.5 shows no trailing zero, and its integer reading is expected
        ' to be 2.
        Assert.Equal(2L, box.NumericValueInteger)
        box.SuppressZeros = False
        box.NumericValue = 2.5
        Assert.Equal("2.50", box.Text)
        ' With a rounding step of 4, 9.9 is 2.475 steps, which comes to two whole steps, so the
        ' value lands on 8.
        box.RoundingStep = 4
        box.NumericValue = 9.9
        Assert.Equal(8.0, box.NumericValue)
    End Sub

    <Fact>
    Public Sub MyTextBox_TakesTypedTextKeysAndDrag()
        Using t As New OpenForm
            TypeAndStep(t.Form.txt_OutMidiChannel)
        End Using
    End Sub

    ' The channel box: 1 to 16, Up and Down step 1, a pixel of drag 0.2
    Private Shared Sub TypeAndStep(ByVal box As MyTextBox)
        ' key calls ProcessCmdKey with an empty Message; its Boolean tells whether the box handled
        ' the key, and Enter must report true.
        Dim key = Function(k As Keys) CBool(GetType(MyTextBox).GetMethod("ProcessCmdKey", Flags).Invoke(box, {New Message, k}))
        box.Text = "12"
        Assert.True(key(Keys.Enter))
        Assert.Equal(12.0, box.NumericValue)
        box.Text = "twelve"
        GetType(MyTextBox).GetMethod("OnLeave", Flags).Invoke(box, {EventArgs.Empty})
        Assert.Equal("12", box.Text)
        key(Keys.Up)
        Assert.Equal(13.0, box.NumericValue)
        key(Keys.Down)
        key(Keys.Down)
        Assert.Equal(11.0, box.NumericValue)
        box.NumericValue = 16
        key(Keys.Up)
        Assert.Equal(16.0, box.NumericValue)
        ' A left-button press at y 10 and a move to y 14 drag 4 pixels down; at 0.2 a pixel the
        ' value falls 0.8 from 16 to 15.2, checked to six decimals.
        GetType(MyTextBox).GetMethod("OnMouseDown", Flags).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 1, 5, 10, 0)})
        GetType(MyTextBox).GetMethod("OnMouseMove", Flags).Invoke(box, {New MouseEventArgs(MouseButtons.Left, 0, 5, 14, 0)})
        Assert.Equal(15.2, box.NumericValue, 6)
    End Sub

    <Fact>
    Public Sub MyComboBox_DrawsListItemsHighlightAndBoxInTheirColours()
        Dim combo As New MyComboBox With {.BackColor = Color.Yellow, .DropDown_BackColor = Color.Blue, .DropDown_BackSelected = Color.Red}
        combo.Items.Add("Theremin pizzicato")
        Using bmp As New Bitmap(100, 20), g As Graphics = Graphics.FromImage(bmp)
            ' Each draw state is paired with the colour it must fill: a plain list item the
            ' drop-down back colour, a selected one DropDown_BackSelected, the edit part the box's
            ' own BackColor.
            For Each c In {(DrawItemState.None, Color.Blue), (DrawItemState.Selected, Color.Red), (DrawItemState.ComboBoxEdit, Color.Yellow)}
                GetType(MyComboBox).GetMethod("OnDrawItem", Flags).Invoke(combo, {New DrawItemEventArgs(g, combo.Font, New Rectangle(0, 0, 100, 20), 0, c.Item1)})
                ' Pixel 98,18 lies in the bottom-right corner of the item rectangle, away from the
                ' drawn text, so it shows the fill.
                Assert.Equal(c.Item2.ToArgb, bmp.GetPixel(98, 18).ToArgb)
            Next
        End Using
    End Sub

End Class
