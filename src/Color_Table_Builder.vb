''' <summary>
''' Collects color-table rows in a grid and turns them, with a header, into palette text shown in
''' the Preview form. Two groups of spinners, R/G/B/A and R2/G2/B2/A2, hold a first and an optional
''' second color. Each group can be filled by hand or by a timer that samples the screen pixel under
''' the cursor. Add_Click turns the current colors into a grid row, or into the RF value held in
''' RFrgb. Publish must run returnUnit before returnPalFile, because returnUnit sets the shared
''' Scale field that the header prints.
''' </summary>
Public Class Color_Table_Builder

    ''' <summary>
    ''' Repaints the first swatch from R, G and B whenever any of the four spinners in the first
    ''' group changes.
    ''' </summary>
    Private Sub RGBA_ValueChanged(sender As Object, e As EventArgs) Handles R.ValueChanged, G.ValueChanged, B.ValueChanged, A.ValueChanged

        RGBA_preview.BackColor = System.Drawing.Color.FromArgb(
            Convert.ToInt32(R.Value),
            Convert.ToInt32(G.Value),
            Convert.ToInt32(B.Value))
    End Sub
    ''' <summary>
    ''' Does the same for the second swatch, using the second group of spinners.
    ''' </summary>
    Private Sub RGBA2_ValueChanged(sender As Object, e As EventArgs) Handles R2.ValueChanged, G2.ValueChanged, B2.ValueChanged, A2.ValueChanged

        RGBA2_preview.BackColor = System.Drawing.Color.FromArgb(
            Convert.ToInt32(R2.Value),
            Convert.ToInt32(G2.Value),
            Convert.ToInt32(B2.Value))
    End Sub


    Private Sub Add_Click(sender As Object, e As EventArgs) Handles Add.Click

        Try

            Dim RGBA As String
            Dim RGBA2 As String

            ' In RF mode no grid row is added; the first color goes into RFrgb, and each later RF
            ' add overwrites it.
            If RF_Value.Checked = True Then
                RFrgb = R.Value & " " & G.Value & " " & B.Value

            Else
                ' Item texts containing "4" take four components, so a row might carry "10 20 30
                ' 255"; other items take three.
                If ColorTypes.SelectedItem.Contains("4") = True Then
                    RGBA = R.Value & " " & G.Value & " " & B.Value & " " & A.Value
                    RGBA2 = R2.Value & " " & G2.Value & " " & B2.Value & " " & A2.Value
                Else
                    RGBA = R.Value & " " & G.Value & " " & B.Value
                    RGBA2 = R2.Value & " " & G2.Value & " " & B2.Value
                End If

                ' Solid entries keep only the first color, whatever the second group holds.
                If ColorTypes.SelectedItem.Contains("Solid") = True Then
                    DataGridView1.Rows.Add(ColorTypes.SelectedItem.ToString & ": ", CStr(Value.Value), RGBA)
                Else
                    ' A second color of pure white is treated as unset and left out. For example,
                    ' R2=G2=B2=255 in a three-component type gives "255 255 255", so the row gets
                    ' only the label, value and first color.
                    If RGBA2 = "255 255 255" Or RGBA2 = "255 255 255 100" Then
                        DataGridView1.Rows.Add(ColorTypes.SelectedItem.ToString & ": ", CStr(Value.Value), RGBA)
                    Else
                        DataGridView1.Rows.Add(ColorTypes.SelectedItem.ToString & ": ", CStr(Value.Value), RGBA, RGBA2)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any exception while building the row lands here and adds nothing, including the case
            ' where no color type is selected.
            MsgBox("ERROR: Unable to create line, required values missing. Please try again.")
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same "4" and "Solid" tests as Add_Click, so the inputs that are enabled match the
    ''' values Add_Click will actually read.
    ''' </summary>
    Private Sub ColorTypes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ColorTypes.SelectedIndexChanged

        If ColorTypes.SelectedItem.Contains("4") = True Then
            A.Enabled = True
            A2.Enabled = True
        Else
            A.Enabled = False
            A2.Enabled = False
        End If

        If ColorTypes.SelectedItem.Contains("Solid") = True Then
            RGBA2.Enabled = False
        Else
            RGBA2.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Multiplier set by returnUnit from Main's product and unit; it keeps its old value, 0 at
    ''' first, when no branch matches.
    ''' </summary>
    Dim Scale As Double
    ''' <summary>
    ''' Stays Nothing until an RF color is added; VB compares Nothing equal to "", so the RF header
    ''' line is skipped until then.
    ''' </summary>
    Dim RFrgb As String

    ''' <summary>
    ''' Copies the step and decimal places from Main so that row values line up with the Step and
    ''' Decimals written in the header.
    ''' </summary>
    Private Sub Color_Table_Builder_Load(sender As Object, e As EventArgs) Handles Me.Load

        TopMost = False

        Value.Increment = Main.Step_.Value
        Value.DecimalPlaces = Convert.ToInt32(Main.DecimalVal.Value)

        A.Enabled = False
        A2.Enabled = False

        RGBA2.Enabled = False
    End Sub

    ''' <summary>
    ''' The order matters: returnUnit must set Scale before returnPalFile writes it.
    ''' </summary>
    Private Sub Publish_Click(sender As Object, e As EventArgs) Handles Publish.Click
        returnUnit()
        returnPalFile()
    End Sub

    ''' <summary>
    ''' The button text doubles as the on/off state. While the timer runs, pressing space on the
    ''' still-focused button clicks it again, which stops sampling and keeps the last color read.
    ''' </summary>
    Private Sub RGBA_Cursor_Click(sender As Object, e As EventArgs) Handles RGBA_Cursor.Click

        If RGBA_Cursor.Text = "Get from Cursor" Then
            RGBA_timer.Start()
            RGBA_Cursor.Text = "Press Space Bar"
        Else
            RGBA_timer.Stop()
            RGBA_Cursor.Text = "Get from Cursor"
        End If

    End Sub

    Private Sub RGBA2_Cursor_Click(sender As Object, e As EventArgs) Handles RGBA2_Cursor.Click
        If RGBA2_Cursor.Text = "Get from Cursor" Then
            RGBA2_timer.Start()
            RGBA2_Cursor.Text = "Press Space Bar"
        Else
            RGBA2_timer.Stop()
            RGBA2_Cursor.Text = "Get from Cursor"
        End If
    End Sub

    ''' <summary>
    ''' Captures the primary screen from its top-left corner into a new bitmap that the caller must
    ''' dispose. On an exception, the function ends without a Return and so gives Nothing.
    ''' </summary>
    Public Function MakeScreenShot() As Bitmap
        Dim Width, Height As Integer
        Try

            With Screen.GetBounds(Point.Empty)
                Width = .Width
                Height = .Height
            End With
            ' Создаем изображение
            Dim result As New Bitmap(Width, Height)
            ' Загружаем в него изображение экрана
            Using g As Graphics = Graphics.FromImage(result)
                g.CopyFromScreen(Point.Empty, Point.Empty, New Size(Width, Height))
            End Using
            Return result
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Each tick grabs the whole screen and reads the pixel at the cursor's screen coordinates,
    ''' then disposes the bitmap at once.
    ''' </summary>
    Private Sub RGBA_timer_Tick(sender As Object, e As EventArgs) Handles RGBA_timer.Tick
        Try
            Dim c1 As New Color
            Using bitmap_ As Bitmap = MakeScreenShot()
                c1 = bitmap_.GetPixel(System.Windows.Forms.Cursor.Position.X, System.Windows.Forms.Cursor.Position.Y)
            End Using

            R.Value = c1.R
            G.Value = c1.G
            B.Value = c1.B


        Catch ex As Exception
            ' Any failure, such as a cursor position outside the captured bitmap making GetPixel
            ' throw, resets the first color to black.
            R.Value = 0
            G.Value = 0
            B.Value = 0
        End Try
    End Sub


    ''' <summary>
    ''' Same sampling as the first timer, but it writes into the second color group.
    ''' </summary>
    Private Sub RGBA2_timer_Tick(sender As Object, e As EventArgs) Handles RGBA2_timer.Tick
        Try

            Dim c1 As New Color
            Using bitmap_ As Bitmap = MakeScreenShot()
                c1 = bitmap_.GetPixel(System.Windows.Forms.Cursor.Position.X, System.Windows.Forms.Cursor.Position.Y)
            End Using

            R2.Value = c1.R
            G2.Value = c1.G
            B2.Value = c1.B


        Catch ex As Exception
            R2.Value = 0
            G2.Value = 0
            B2.Value = 0

        End Try
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        End
    End Sub

    ''' <summary>
    ''' Chooses a factor that converts the product's base unit into the unit picked in Main. For
    ''' example, velocity products shown in MPH get 2.23694, so 10 m/s reads as about 22.4.
    ''' </summary>
    Sub returnUnit()
        Try ' CONFIGURE SCALING BASED ON UNIT
            If Main.Product.SelectedItem = "BR" Or
                Main.Product.SelectedItem = "ZDR" Or
                Main.Product.SelectedItem = "VIL" Or
                Main.Product.SelectedItem = "HCA" Or
                Main.Product.SelectedItem = "VILD" Or
                Main.Product.SelectedItem = "HCAS" Or
                Main.Product.SelectedItem = "PHI" Or
                Main.Product.SelectedItem = "POSH" Or
                Main.Product.SelectedItem = "BR" Or
                Main.Product.SelectedItem = "br" Or
                Main.Product.SelectedItem = "zr" Or
                Main.Product.SelectedItem = "ir" Or
                Main.Product.SelectedItem = "ip" Or
                Main.Product.SelectedItem = "ra" Or
                Main.Product.SelectedItem = "sn" Then ' dBZ

                ' These products use scale 1 whatever unit is selected.
                Scale = 1
            ElseIf Main.Product.SelectedItem = "BV" Or Main.Product.SelectedItem = "SRV" Or Main.Product.SelectedItem = "SW" Then ' m/s 

                If Main.Unit.SelectedItem = "M/S" Then ' m/s
                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "MPH" Then ' m/s
                    Scale = 2.23694
                ElseIf Main.Unit.SelectedItem = "KTS" Then ' m/s
                    Scale = 1.94384
                ElseIf Main.Unit.SelectedItem = "KM/H" Then ' m/s
                    Scale = 3.6
                End If

            ElseIf Main.Product.SelectedItem = "CC" Then ' %
                ' A fraction becomes a percentage here, so 0.95 is written as 95.
                Scale = 100
            ElseIf Main.Product.SelectedItem = "DOD" Or Main.Product.SelectedItem = "DSD" Or Main.Product.SelectedItem = "OHP" Or Main.Product.SelectedItem = "STP" Or Main.Product.SelectedItem = "MEHS" Or Main.Product.SelectedItem = "snow3" Or Main.Product.SelectedItem = "snow6" Or Main.Product.SelectedItem = "snowd" Then ' mm
                If Main.Unit.SelectedItem = "MM" Then ' mm

                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "CM" Then ' mm

                    ' Base unit is millimetres, so centimetres divide by 10: 25 mm becomes 2.5.
                    Scale = 1 / 10
                ElseIf Main.Unit.SelectedItem = "IN" Then ' mm

                    Scale = 0.0393701
                ElseIf Main.Unit.SelectedItem = "FT" Then ' mm

                    Scale = 0.00328084
                End If

            ElseIf Main.Product.SelectedItem = "ET" Then ' km
                If Main.Unit.SelectedItem = "KFT" Then ' kft

                    ' Base unit is kilometres, so 10 km becomes about 32.8 kft.
                    Scale = 3.28084
                ElseIf Main.Unit.SelectedItem = "MI" Then ' km

                    Scale = 0.621371
                ElseIf Main.Unit.SelectedItem = "KM" Then ' km

                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "NM" Then ' km

                    Scale = 0.539957
                End If

            ElseIf Main.Product.SelectedItem = "KDP" Then ' °/km
                If Main.Unit.SelectedItem = "°/KM" Then ' °/km

                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "°/MI" Then ' °/km

                    ' The value is per distance, so a longer unit multiplies it: 1 °/km equals
                    ' 1.609344 °/mi.
                    Scale = 1.609344
                ElseIf Main.Unit.SelectedItem = "°/NM" Then ' °/km

                    Scale = 1.852
                End If

            ElseIf Main.Product.SelectedItem = "mslp" Then ' hPa/mb
                If Main.Unit.SelectedItem = "mb" Then

                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "in/Hg" Then

                    ' Base unit is millibars: 1013 mb times 0.02953 gives about 29.91 inHg.
                    Scale = 0.02953
                End If

            ElseIf Main.Product.SelectedItem = "300h" Or Main.Product.SelectedItem = "500h" Or Main.Product.SelectedItem = "700h" Or Main.Product.SelectedItem = "850h" Or Main.Product.SelectedItem = "mllcl" Or Main.Product.SelectedItem = "mllfc" Then ' height
                If Main.Unit.SelectedItem = "m" Then ' meters

                    Scale = 1
                ElseIf Main.Unit.SelectedItem = "ft" Then ' meters

                    Scale = 3.28084
                End If
            End If


        Catch ex As Exception
            MsgBox("An error has occurred while setting unit conversions", vbCritical)
        End Try
    End Sub

    ''' <summary>
    ''' Appends to any text already in Preview.PalFile: first a comment block, then the product,
    ''' unit, scale, step and decimals, then the optional RF line, then one line per grid row.
    ''' Errors show a message and stop the writing part way through.
    ''' </summary>
    Sub returnPalFile()

        Try

            ' HEADER GENERATION
            Preview.PalFile.AppendText(";")
            Preview.PalFile.AppendText(vbNewLine & ";  CTC for PRIVILIN v1.00")
            Preview.PalFile.AppendText(vbNewLine & ";  Created using Color Table Creator for PRIVILIN + WSV3")
            Preview.PalFile.AppendText(vbNewLine & ";  More information: www.examplestudio.example/color-table-creator")
            Preview.PalFile.AppendText(vbNewLine & ";")
            Preview.PalFile.AppendText(vbNewLine)
            Preview.PalFile.AppendText(vbNewLine & "Product:     " & Main.Product.SelectedItem.ToString)
            Preview.PalFile.AppendText(vbNewLine & "Units:       " & Main.Unit.SelectedItem.ToString)
            Preview.PalFile.AppendText(vbNewLine & "Scale:       " & Scale)
            Preview.PalFile.AppendText(vbNewLine & "Step:        " & Main.Step_.Value)
            Preview.PalFile.AppendText(vbNewLine & "Decimals:    " & Main.DecimalVal.Value)
            Preview.PalFile.AppendText(vbNewLine)

            ' The RF line is written only after an RF color has been added.
            If RFrgb <> "" Then

                Preview.PalFile.AppendText(vbNewLine & "RF:          " & RFrgb)

            End If
            Preview.PalFile.AppendText(vbNewLine)

            ' TABLE GENERATION
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Skips the grid's blank placeholder row used for typing new entries.
                If Not row.IsNewRow Then
                    Dim rowString As String = String.Empty
                    For idx As Integer = 0 To row.Cells.Count - 1
                        ' Joins the cells with single spaces; a cell with no value adds nothing
                        ' but its space.
                        rowString &= row.Cells(idx).Value & " "
                    Next

                    ' Drops the single trailing space left by the loop above.
                    Preview.PalFile.AppendText(vbNewLine & rowString.Remove(rowString.Length - 1, 1))


                End If
            Next
            ' The preview appears only if every step above succeeded.
            Preview.Show()

        Catch ex As Exception
            MsgBox("An error has occurred while generating the palate file", vbCritical)
        End Try
    End Sub

End Class
