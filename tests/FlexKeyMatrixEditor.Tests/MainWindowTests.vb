' The forms share Common.FormatABG, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsTabsAndIcon()
        Using Form As New FrmFormatAB()
            Assert.Equal(12, Form.tabFAB.TabPages.Count)
            Assert.NotNull(Form.Icon)
            Assert.NotNull(Form.PictureBox1.Image)
            Assert.Equal(New String() {"&File", "&Help"}, Form.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray())
        End Using
    End Sub

End Class
