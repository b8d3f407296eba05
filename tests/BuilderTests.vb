''' <summary>
''' Exercises the colour table builder as Main leaves it after choosing GRL3, product CC and unit %,
''' by setting its inputs and pressing its buttons as a user would. Every test starts from fresh
''' form instances, so values set in one test never reach another. Rows reads the grid back as text,
''' and SampleFrom pumps the message loop so the sampling timers can tick.
''' </summary>
Public Class BuilderTests

    Private ReadOnly Builder As CTC_for_PRIVILIN.Color_Table_Builder

    Public Sub New()
        Reset()
        Choose("GRL3", "CC", "%")
        ' Taken after Choose, so the field holds the builder instance that pressing Next set up.
        Builder = Forms.Color_Table_Builder
    End Sub

    Private Sub SetColours(r As Integer, g As Integer, b As Integer, r2 As Integer, g2 As Integer, b2 As Integer)
        Builder.R.Value = r : Builder.G.Value = g : Builder.B.Value = b
        Builder.R2.Value = r2 : Builder.G2.Value = g2 : Builder.B2.Value = b2
    End Sub

    ''' <summary>
    ''' Skips the grid's new-row placeholder; an empty cell comes back as Nothing through CStr,
    ''' which is how the expected rows mark a left-out second colour.
    ''' </summary>
    Private Function Rows() As String()()
        Return Builder.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(row) Not row.IsNewRow).
            Select(Function(row) row.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray()).ToArray()
    End Function

    <Fact>
    Public Sub ColourValuesColourThePreviewSwatches()
        SetColours(10, 20, 30, 40, 50, 60)
        Assert.Equal(Color.FromArgb(10, 20, 30), Builder.RGBA_preview.BackColor)
        Assert.Equal(Color.FromArgb(40, 50, 60), Builder.RGBA2_preview.BackColor)
    End Sub

    <Fact>
    Public Sub ColourTypeEnablesAlphaAndSecondColour()
        Builder.ColorTypes.SelectedItem = "Color4"
        Assert.True(Builder.A.Enabled And Builder.A2.Enabled And Builder.RGBA2.Enabled)
        Builder.ColorTypes.SelectedItem = "SolidColor"
        Assert.False(Builder.A.Enabled Or Builder.A2.Enabled Or Builder.RGBA2.Enabled)
    End Sub

    <Fact>
    Public Sub AddLineAddsRowsByColourType()
        Builder.ColorTypes.SelectedItem = "Color"
        Builder.Value.Value = 10
        SetColours(255, 0, 0, 0, 0, 255)
        Builder.Add.PerformClick()
        ' Solid types take the first colour only.
        Builder.ColorTypes.SelectedItem = "SolidColor"
        Builder.Add.PerformClick()
        ' An untouched second colour is left out; the "4" types add alpha.
        Builder.ColorTypes.SelectedItem = "Color4"
        Builder.A.Value = 50
        SetColours(255, 0, 0, 255, 255, 255)
        Builder.Add.PerformClick()
        ' The RF colour becomes the RF line, not a row.
        Builder.RF_Value.Checked = True
        Builder.Add.PerformClick()
        ' Value 10 stays for all three rows, Color4 appends alpha 50 to the first colour, and the
        ' RF press adds no fourth row.
        Assert.Equal({New String() {"Color: ", "10", "255 0 0", "0 0 255"},
                      New String() {"SolidColor: ", "10", "255 0 0", Nothing},
                      New String() {"Color4: ", "10", "255 0 0 50", Nothing}}, Rows())
    End Sub

    <Fact>
    Public Sub AddLineWithoutColourTypeShowsErrorAndAddsNoRow()
        ' The timer stops only once it has clicked OK on a modal dialog, so Enabled being False
        ' proves the error was shown.
        Dim errorShown = ClickWhenShown("OK")
        Builder.Add.PerformClick()
        Assert.False(errorShown.Enabled)
        Assert.Empty(Rows())
    End Sub

    ''' <summary>
    ''' Presses a Get from Cursor button with the cursor over a swatch, lets it sample once, then
    ''' presses it again.
    ''' </summary>
    Private Sub SampleFrom(swatch As Panel, getFromCursor As Button, sampling As Timer)
        ' Distinct colours on the two swatches make it plain which one was sampled.
        SetColours(40, 50, 60, 10, 200, 30)
        ' Lets the swatches repaint in their new colours before anything reads the screen.
        Pump(300)
        Cursor.Position = swatch.PointToScreen(New Point(10, 10))
        getFromCursor.PerformClick()
        ' Gives the sampling timer time to tick while the cursor rests on the swatch.
        Pump(2500)
        getFromCursor.PerformClick()
        Assert.False(sampling.Enabled)
    End Sub

    <Fact>
    Public Sub GetFromCursorSamplesTheScreenUntilPressedAgain()
        Builder.ColorTypes.SelectedItem = "Color"
        ' Each button samples the other swatch, so R, G, B should end up as the second colour 10,
        ' 200, 30.
        SampleFrom(Builder.RGBA2_preview, Builder.RGBA_Cursor, Builder.RGBA_timer)
        Assert.Equal({10D, 200D, 30D}, {Builder.R.Value, Builder.G.Value, Builder.B.Value})
        SampleFrom(Builder.RGBA_preview, Builder.RGBA2_Cursor, Builder.RGBA2_timer)
        Assert.Equal({40D, 50D, 60D}, {Builder.R2.Value, Builder.G2.Value, Builder.B2.Value})
    End Sub
End Class
