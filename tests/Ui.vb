Imports System.Globalization

' The tests share the program's My.Forms default instances, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms the way a user does.
''' </summary>
Friend Module Ui

    ReadOnly Property Forms As CTC_for_PRIVILIN.My.MyProject.MyForms
        Get
            Return CTC_for_PRIVILIN.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Fresh default instances, as at program start, with Main showing.
    ''' </summary>
    Sub Reset()
        Forms.Preview = Nothing
        Forms.Color_Table_Builder = Nothing
        Forms.Main = Nothing
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Forms.Main.Show()
    End Sub

    ''' <summary>
    ''' Chooses program, product and unit in Main and presses Next.
    ''' </summary>
    Sub Choose(program As String, product As String, unit As String)
        CType(Forms.Main.GroupBox1.Controls(program), RadioButton).Checked = True
        Forms.Main.Product.SelectedItem = product
        Forms.Main.Unit.SelectedItem = unit
        Forms.Main.Continue_.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the message loop, so that timers tick and windows paint.
    ''' </summary>
    Sub Pump(milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Once a modal dialog with a button of this text opens, runs before on the dialog, then
    ''' clicks that button. The returned timer stops when that has happened.
    ''' </summary>
    Function ClickWhenShown(text As String, Optional before As Action(Of Form) = Nothing) As Timer
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToArray()
                    Dim button = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = text)
                    If button IsNot Nothing Then
                        watch.Stop()
                        If before IsNot Nothing Then before(dialog)
                        button.PerformClick()
                        Return
                    End If
                Next
            End Sub
        watch.Start()
        Return watch
    End Function
End Module
