Public Class Tests
    <Fact>
    Public Sub WindowShowsTabsAndGroupsWithTheirControls()
        Using F As New Form1
            F.Show()
            Assert.Equal({"File", "Tools", "Language", "Help", "About"}, F.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(I) I.Text))
            Assert.Same(F.Menu_Tools.DropDown, F.Menu_SensorType.Owner)
            Assert.Equal(3, F.ToolStrip1.Items.Count)
            Assert.Equal({F.TabPage_Operation, F.TabPage_Options, F.TabPage_LogFile}, F.TabControl1.TabPages.Cast(Of TabPage))
            Assert.Same(F.TabPage_Options, F.GroupBox_InOutSlots.Parent)
            Assert.Same(F.GroupBox_InOutSlots, F.txt_SlotIn.Parent)
            Dim Groups = F.TabControl1.TabPages.Cast(Of TabPage).SelectMany(Function(P) P.Controls.Cast(Of GroupBox))
            Assert.Equal(10, Groups.Count)
            For Each G In Groups
                Assert.True(G.Bottom <= G.Parent.ClientSize.Height AndAlso G.Right <= G.Parent.ClientSize.Width, G.Text)
                Assert.True(G.Controls.Count >= 2, G.Text)
                Assert.All(G.Controls.Cast(Of Control), Sub(C) Assert.True(C.Bottom < G.Height AndAlso C.Right < G.Width, C.Name))
            Next
        End Using
    End Sub
End Class
