''' <summary>
''' Opens Form1 as the program does and, while a check's message box is up, closes it and keeps its
''' text, as a person reading it and pressing OK would.
''' </summary>
Friend NotInheritable Class Window
    Implements IDisposable

    Friend ReadOnly Form As New Form1()
    Friend ReadOnly Messages As New List(Of String)
    Private WithEvents Closer As New Timer() With {.Interval = 10}

    Friend Sub New()
        Form.Show()
        Closer.Start()
    End Sub

    ''' <summary>The count box TextBoxN of the form.</summary>
    Friend Function Box(Number As Integer) As TextBox
        Return GetType(Form1).GetProperty("TextBox" & Number, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Form)
    End Function

    ''' <summary>Types each "N=value" of Steps into TextBoxN in turn.</summary>
    Friend Sub Type(Steps As String)
        For Each [Step] In Steps.Split(" "c)
            Dim Parts = [Step].Split("="c)
            Box(CInt(Parts(0))).Text = Parts(1)
        Next
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each Open In Application.OpenForms.Cast(Of Form)().Where(Function(F) F IsNot Form).ToArray()
            Messages.Add(Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Open))
            Open.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Form.Dispose()
    End Sub
End Class
