Imports System.Reflection
Imports System.Windows.Forms
Imports the_Impossible_Quiz
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each test, so every test starts from a freshly created and shown
''' main form, disposed afterward.
''' </summary>
Public Class QuizTests
    Implements IDisposable

    ' Makes the main form the way the application framework does when the program starts.
    Private Class App
        Inherits the_Impossible_Quiz.My.MyApplication
        ''' <summary>
        ''' Calls the framework's protected hook that assigns MainForm, then hands that form to the
        ''' test.
        ''' </summary>
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private ReadOnly Quiz As Form1 = New App().CreateMainForm()

    Public Sub New()
        Quiz.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quiz.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsQ1WithAnswers1To4()
        ' Confirms the hook set the default Form1 instance, so My.Forms lookups reach this same
        ' form.
        Assert.Same(the_Impossible_Quiz.My.MyProject.Forms.Form1, Quiz)
        Assert.Equal("Q1", Quiz.Label2.Text)
        Assert.Equal({"1", "2", "3", "4"}, {Quiz.Button1.Text, Quiz.Button2.Text, Quiz.Button3.Text, Quiz.Button4.Text})
    End Sub

    <Fact>
    Public Sub WrongAnswersSayWrongAndStayOnQ1()
        For Each answer In {Quiz.Button1, Quiz.Button2, Quiz.Button3}
            Dim said As String = Nothing
            ' Clicking opens a modal message box that blocks PerformClick; this timer ticks inside
            ' the box's loop, reads its text and closes it so the click returns.
            Dim closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    closer.Stop()
                    ' The message box is the newest open form, so it is last in OpenForms.
                    Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                    ' Mono's message box form keeps its message in this field.
                    said = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    box.Close()
                End Sub
            closer.Start()
            answer.PerformClick()
            Assert.Equal("Wrong", said)
        Next
        Assert.True(Quiz.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of Form2)())
    End Sub

    <Fact>
    Public Sub RightAnswerMovesOnToForm2AndClosingItClosesQ1()
        Quiz.Button4.PerformClick()
        Assert.True(the_Impossible_Quiz.My.MyProject.Forms.Form2.Visible)
        Assert.False(Quiz.Visible)
        the_Impossible_Quiz.My.MyProject.Forms.Form2.Close()
        ' Form2's FormClosed handler closes Form1, and closing a shown modeless form disposes it.
        Assert.True(Quiz.IsDisposed)
    End Sub

End Class
