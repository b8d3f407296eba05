' Saves the PalFile control's text unchanged to a user-chosen .pal file, or quits the program;
' dismissing the dialog saves nothing.
Imports System.IO
Imports System.Text

Public Class Preview

    Private Sub Publish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Publish.Click
        Dim SaveDialog As New SaveFileDialog()
        Dim PalWriter As StreamWriter
        ' False omits the UTF-8 byte order mark, so the file begins directly with the text.
        Dim utf8WithoutBom As New System.Text.UTF8Encoding(False)

        SaveDialog.InitialDirectory = "C:\Program Files (x86)\Sample Vendor\WSV3\palettes"
        SaveDialog.DefaultExt = "*.pal"
        SaveDialog.Filter = "Color Palette Files|*.pal"

        If SaveDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PalWriter = New StreamWriter(SaveDialog.FileName, False, utf8WithoutBom) ' Overwrite selected file

            PalWriter.Write(PalFile.Text()) ' Write data.
            PalWriter.Close() ' Close file stream.
        End If
    End Sub

    ''' <summary>
    ''' Ends the whole application at once, not only this form.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub
End Class
