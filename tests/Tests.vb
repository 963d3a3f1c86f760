''' <summary>
''' Tests Form1 and CounterReader against a shared temporary slots file, whose first line each test
''' rewrites to set the counter reading. The form tests check the menu, tab and group layout and
''' fire the one-second timer by hand. The reader tests trace deltas that wrap forward and jumps
''' that are rejected.
''' </summary>
Public Class Tests
    Private Shared ReadOnly SlotsFile As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' Points the slot reader at this class's file before any test runs.
    ''' </summary>
    Shared Sub New()
        Environment.SetEnvironmentVariable("PRIBEVEL_SLOTS", SlotsFile)
    End Sub

    Private Shared Sub WriteSlot(ByVal Value As Integer)
        ' Rewrites the whole file, so the value lands on line one, which is slot 1.
        IO.File.WriteAllText(SlotsFile, Value.ToString)
    End Sub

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
                ' The group's caption identifies whichever box overflows its tab page.
                Assert.True(G.Bottom <= G.Parent.ClientSize.Height AndAlso G.Right <= G.Parent.ClientSize.Width, G.Text)
                Assert.True(G.Controls.Count >= 2, G.Text)
                Assert.All(G.Controls.Cast(Of Control), Sub(C) Assert.True(C.Bottom < G.Height AndAlso C.Right < G.Width, C.Name))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MeasureCountsEachSecondAndRestartsOnStart()
        ' Written before the form exists, because the later expected totals count from 65500.
        WriteSlot(65500)
        Using F As New Form1
            F.Show()
            ' Invokes the timer's protected OnTick through reflection, so the tick handler runs at
            ' once instead of after a real second.
            Dim Tick = Sub() GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.Timer1sec, {EventArgs.Empty})
            WriteSlot(20)
            Tick()
            WriteSlot(30)
            Tick()
            ' Going from 65500 to 20 wraps for 56 counts, and 30 adds 10 more, over two ticks.
            Assert.Equal({"66", "2"}, {F.lbl_Counts.Text, F.lbl_TotalSeconds.Text})
            F.ToolStripButton_StartMeasure.PerformClick()
            WriteSlot(45)
            Tick()
            ' After Start, the count goes from 30 to 45, giving 15, with the seconds back at 1.
            Assert.Equal({"15", "1"}, {F.lbl_Counts.Text, F.lbl_TotalSeconds.Text})
        End Using
    End Sub

    <Fact>
    Public Sub DeltaCountsWrapForwardAndRejectImplausibleJumps()
        WriteSlot(65500)
        Dim Reader As New CounterReader(1, 500)
        WriteSlot(20)
        Assert.Equal(56, Reader.ReadDeltaCounts())
        Assert.Equal(0, Reader.ReadDeltaCounts())
        WriteSlot(10)
        ' A lower reading counts nothing, yet the next delta of 5 shows the baseline moved to 10.
        Assert.Equal(0, Reader.ReadDeltaCounts())
        WriteSlot(15)
        Assert.Equal(5, Reader.ReadDeltaCounts())
        WriteSlot(600)
        ' The jump of 585 counts nothing, but 610 then gives 10, counted from 600.
        Assert.Equal(0, Reader.ReadDeltaCounts())
        WriteSlot(610)
        Assert.Equal(10, Reader.ReadDeltaCounts())
    End Sub

    <Fact>
    Public Sub ValueGrowsWithCountsAndKeepsItOnARejectedJump()
        WriteSlot(100)
        Dim Reader As New CounterReader(1, 500)
        WriteSlot(110)
        Assert.Equal(10, Reader.ReadValue())
        WriteSlot(130)
        Assert.Equal(30, Reader.ReadValue())
        WriteSlot(1000)
        ' The 870 jump leaves the value at 30, while the later 395 jump is accepted.
        Assert.Equal(30, Reader.ReadValue())
        WriteSlot(1005)
        Assert.Equal(35, Reader.ReadValue())
        WriteSlot(1400)
        Assert.Equal(430, Reader.ReadValue())
        WriteSlot(1500)
        Assert.Equal(530, Reader.ReadValue())
    End Sub
End Class
