Imports System.Reflection
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts each test from the hero's first state and closes every window that it leaves open.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected Sub New()
        Module1.Gender = 0
        Module1.Exp = 0
        Module1.nivel = 0
        Module1.Furheil = 10
        Module1.Life = 100
        Module1.Power = 5
        Module1.Defense = 5
    End Sub

    ''' <summary>Shows a form, as the window before it does.</summary>
    Protected Shared Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a ProgressBar.</summary>
    Protected Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs action and counts the message boxes it shows, closing each one.</summary>
    Protected Shared Function MessageBoxesDuring(action As Action) As Integer
        Dim count = 0
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                        count += 1
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return count
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub
End Class
