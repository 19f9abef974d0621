Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' One test at a time: they share the one window.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs test steps on one thread with a message loop, where Form1's default instance is shown
' afresh for each test, as the program shows it at start.
Module UI
    Private ReadOnly invoker As Control = StartLoop()

    Private Function StartLoop() As Control
        Dim ready As New ManualResetEvent(False)
        Dim c As Control = Nothing
        Dim t As New Thread(Sub()
                                c = New Control()
                                c.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Return c
    End Function

    Sub Run(ByVal steps As Action(Of Form1))
        invoker.Invoke(Sub()
                           prophecyexpert.My.Forms.Form1 = Nothing
                           Dim form As Form1 = prophecyexpert.My.Forms.Form1
                           form.Show()
                           Application.DoEvents()
                           steps(form)
                       End Sub)
    End Sub

    Sub AssertPage(ByVal expected As String, ByVal form As Form1)
        Assert.Equal(New Uri(expected), form.WebBrowser3.Url)
    End Sub

    Sub Pick(ByVal list As ListBox, ByVal item As String)
        list.SelectedIndex = list.Items.IndexOf(item)
    End Sub

    Sub Submit(ByVal form As Form1, ByVal text As String)
        form.TextBox1.Text = text
        form.Button1.PerformClick()
    End Sub
End Module
