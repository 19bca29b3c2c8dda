Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub MainWindowIsMadeWithItsTabsListsAndImages()
        ' Reading the My.Forms default instance creates the form, so its designer-built controls
        ' exist before the counts below are checked.
        Dim form As TorleRel.Form1 = TorleRel.My.MyProject.Forms.Form1
        Try
            ' These counts pin the designer layout, so adding or removing a tab, list item or
            ' toolbar strip means updating them.
            Assert.Equal(4, form.TabControl1.TabPages.Count)
            Assert.Equal(11, form.tscmbLanguageSelection.Items.Count)
            Assert.Equal(25, form.tscmbProductSelection.Items.Count)
            Assert.Equal(12, form.ComboBox1.Items.Count)
            Assert.Equal(3, form.ToolStripContainer1.TopToolStripPanel.Controls.Count)
            Assert.NotNull(form.tsbtnSave.Image)
            Assert.NotNull(form.tsbtnOpenHive.Image)
            Assert.NotNull(form.PictureBox1.Image)
        Finally
            ' The Finally block disposes the form even when an assertion throws.
            form.Dispose()
        End Try
    End Sub
End Class
