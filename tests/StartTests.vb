<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub OpensWithFiveTabsAndTimerShowsNoRelay()
        Using form As New WindowsApplication.Form1()
            form.Show()
            Assert.Equal(5, form.TabControl1.TabPages.Count)
            ' Waits up to five seconds for Label196 to get any text at all, then requires the
            ' not-connected status text.
            Assert.True(FormDriver.WaitFor(Function() form.Label196.Text <> "", 5000))
            Assert.Equal("Röleden ayrı.", form.Label196.Text)
        End Using
    End Sub
End Class
