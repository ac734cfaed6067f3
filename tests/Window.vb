' Forms must not run on several threads at once under Mono, and they share Module1's fields.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Form1 as the program does, on fresh shared fields, and works its controls as a user would.
''' </summary>
Public MustInherit Class Window
    Implements IDisposable

    Protected ReadOnly Form As Form1

    Protected Sub New()
        ' The program has one Form1 per run; each test starts from Module1's first values.
        For Each field In GetType(Form1).Assembly.GetType("WindowsApplication3.Module1").GetFields(BindingFlags.Public Or BindingFlags.Static)
            field.SetValue(Nothing, If(field.FieldType.IsValueType, Activator.CreateInstance(field.FieldType), Nothing))
        Next
        Form = New Form1()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub

    ''' <summary>A click on a check box, which toggles it and raises Click.</summary>
    Protected Shared Sub Click(box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action and answers the message box it opens with the given answer. Returns the
    ''' box's title and text as "title|text", or Nothing when no box opened.
    ''' </summary>
    Protected Shared Function Answer(action As Action, Optional result As DialogResult = DialogResult.OK) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    timer.Stop()
                    seen = box.Text & "|" & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    box.DialogResult = result
                End If
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Checks the region boxes given, as a user ticks them.</summary>
    Protected Shared Sub Check(ParamArray boxes() As CheckBox)
        For Each box In boxes
            Click(box)
        Next
    End Sub
End Class
