Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports CyberCabinet

''' <summary>The intersection map (FrmMap): files, editing and run mode, through its own buttons and dialogs.</summary>
Public Class MapTests
    Private Shared ReadOnly Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "MapTests")

    ''' <summary>On the UI thread: ATCC cabinet, then an empty map window (closed and opened again by View > Map View).</summary>
    Private Shared Function FreshMap() As FrmMap
        Dim m = CyberCabinet.My.Forms.FrmMain
        m.AtccStandardToolStripMenuItem.PerformClick()
        If m.MapViewToolStripMenuItem.Checked Then CyberCabinet.My.Forms.FrmMap.FileToolStripMenuItemCloseMap.PerformClick()
        m.MapViewToolStripMenuItem.PerformClick()
        Return CyberCabinet.My.Forms.FrmMap
    End Function

    ''' <summary>On the UI thread: when the next modal window shows, runs act on it.</summary>
    Private Shared Sub WhenModal(act As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                               If d Is Nothing Then Return
                               t.Stop()
                               act(d)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Fills a map dialog when it shows and presses OK.</summary>
    Private Shared Sub Dialog(fill As Action)
        WhenModal(Sub(d)
                      fill()
                      d.AcceptButton.PerformClick()
                  End Sub)
    End Sub

    ''' <summary>Types the path into the file dialog when it shows and presses Open/Save.</summary>
    Private Shared Sub FileDialog(path As String)
        WhenModal(Sub(d)
                      Dim lbl = d.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                      d.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Math.Abs(c.Top - lbl.Top) < 15).Text = path
                      d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                  End Sub)
    End Sub

    Private Shared Sub AddSignal(f As FrmMap, face As SignalType, ch As Integer, ga As Integer)
        Dim d = CyberCabinet.My.Forms.FrmMapSignals
        Dialog(Sub()
                   d.cmbFace.SelectedIndex = face - 1
                   d.numChannel.Value = ch
                   d.numChannelGa.Value = ga
               End Sub)
        f.ToolStripButtonNewSignal.PerformClick()
    End Sub

    Private Shared Sub AddDetector(f As FrmMap, type As Integer, input As Integer, label As String)
        Dim d = CyberCabinet.My.Forms.FrmMapDetector
        Dialog(Sub()
                   d.cmbType.SelectedIndex = type
                   d.cmbSiu.SelectedIndex = 0
                   d.cmbInput.SelectedIndex = input
                   d.txtLabel.Text = label
                   d.numVolume.Value = 3600
                   d.numOccupancy.Value = 50
               End Sub)
        f.ToolStripButtonNewDetector.PerformClick()
    End Sub

    Private Shared Function Items(f As FrmMap, prefix As String) As List(Of BasePanel)
        Return f.Controls.OfType(Of BasePanel)().Where(Function(p) p.Name.StartsWith(prefix)).ToList()
    End Function

    ''' <summary>The map text from "*ICONS" on, one line per item.</summary>
    Private Shared Function MapText(f As FrmMap) As String
        Dim s As String = Nothing
        f.GenerateMapFile(s)
        Return s.Substring(s.IndexOf("*ICONS"))
    End Function

    <Fact>
    Public Sub SavedMapReopensFromTheRecentListWithTheSameItems()
        StartProgram()
        IO.Directory.CreateDirectory(Dir)
        Dim map = IO.Path.Combine(Dir, "every.map"), photo = IO.Path.Combine(Dir, "photo.png")
        IO.File.Delete(map)
        Using b As New Bitmap(60, 40)
            b.Save(photo, Imaging.ImageFormat.Png)
        End Using
        Dim saved = OnUi(Function()
                             Dim f = FreshMap()
                             f.ToolStripButtonNewLane.PerformClick()
                             f.ToolStripButtonNewPaver.PerformClick()
                             Dialog(Sub() CyberCabinet.My.Forms.FrmMapDivider.cmbDividerType.SelectedIndex = 3)
                             f.ToolStripButtonNewDivider.PerformClick()
                             Dialog(Sub()
                                        CyberCabinet.My.Forms.FrmMapLabel.txtLabel.Text = "Main St"
                                        CyberCabinet.My.Forms.FrmMapLabel.cmbFontSize.SelectedIndex = 1
                                    End Sub)
                             f.ToolStripButtonNewLabel.PerformClick()
                             FileDialog(photo)
                             f.ToolStripButtonNewPhoto.PerformClick()
                             Assert.Equal(500, Items(f, "pnlPhoto").Single().Width)   ' scaled to fit its 500 box
                             AddDetector(f, 0, 3, "Det 3")
                             AddDetector(f, 5, 4, "VO 4")
                             AddSignal(f, SignalType.cBeaconYdriver, 8, 1)
                             AddSignal(f, SignalType.cPed, 4, 1)
                             AddSignal(f, SignalType.cBall, 2, 1)
                             AddSignal(f, SignalType.cFyaLOlp, 9, 3)
                             FileDialog(map)
                             f.ToolStripButtonSave.PerformClick()
                             Return MapText(f)
                         End Function)
        Assert.Equal(13, saved.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        Assert.Equal(saved, OnUi(Function()
                                     Dim f = FreshMap()
                                     f.RecentMapToolStripMenuItem.First(Function(r) r.Text = map).PerformClick()
                                     Return MapText(f)
                                 End Function))

        ' A listed map that is gone is dropped from the list, and no setting keeps it for the next start.
        IO.File.Delete(map)
        Answering(Sub() CyberCabinet.My.Forms.FrmMap.RecentMapToolStripMenuItem.First(Function(r) r.Text = map).PerformClick())
        Dim s = CyberCabinet.My.Settings
        Assert.DoesNotContain(map, {s.LastRecent1MapToolStripMenuItem, s.LastRecent2MapToolStripMenuItem, s.LastRecent3MapToolStripMenuItem,
                                    s.LastRecent4MapToolStripMenuItem, s.LastRecent5MapToolStripMenuItem})
    End Sub

    <Fact>
    Public Sub DetectorsPlaceCallsOnTheirInputsInRunMode()
        StartProgram()
        Dim f = OnUi(Function()
                         Dim m = FreshMap()
                         AddDetector(m, 0, 7, "Det 7")
                         AddDetector(m, 5, 8, "VO 8")
                         m.ToolStripButtonEdit.PerformClick()
                         For Each chk In m.Controls.OfType(Of BasePanel)().Select(Function(p) CType(p.Controls(0).Controls(0), CheckBox))
                             chk.Checked = True 'a click on the detector
                             m.Icon_Click(chk, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                         Next
                         Return m
                     End Function)
        Assert.True(WaitFor(Function() CallSIU1(7) AndAlso CallSIU1(8)))
        Assert.True(WaitFor(Function() CallSIU1(7) AndAlso Not CallSIU1(8))) 'the volume detector's pulse ends
        Assert.True(WaitFor(Function() CallSIU1(8)))
        OnUi(Sub() f.ToolStripButtonEdit.PerformClick())
        Assert.False(CallSIU1(7) OrElse CallSIU1(8)) 'edit mode places no calls
    End Sub

    <Fact>
    Public Sub SignalHeadsFollowTheirChannels()
        StartProgram()
        Dim lit = Function(head As BasePanel) String.Concat(head.Controls(0).Controls.Cast(Of Control)().Take(head.Controls(0).Controls.Count \ 2).Select(Function(p) If(p.Visible, "1", "0")))
        Dim f = OnUi(Function()
                         Dim m = FreshMap()
                         If Not CyberCabinet.My.Forms.FrmMain.OutputSIU1ToolStripMenuItem1.Checked Then CyberCabinet.My.Forms.FrmMain.OutputSIU1ToolStripMenuItem1.PerformClick()
                         For Each chk In chkSiuCh : chk.Checked = False : Next
                         AddSignal(m, SignalType.cBall, 2, 1)
                         AddSignal(m, SignalType.cFyaLOlp, 3, 2)
                         m.ToolStripButtonEdit.PerformClick()
                         chkSiuCh(5).Checked = True 'channel 2 green forced on the main window
                         Return m
                     End Function)
        Assert.True(WaitFor(Function() lit(Items(f, "pnlSection3_")(0)) = "001" AndAlso lit(Items(f, "pnlSection4_")(0)) = "0001"))
        OnUi(Sub()
                 chkSiuCh(5).Checked = False
                 chkSiuCh(3).Checked = True 'channel 2 red
                 chkSiuCh(7).Checked = True 'channel 3 yellow
             End Sub)
        Assert.True(WaitFor(Function() lit(Items(f, "pnlSection3_")(0)) = "100" AndAlso lit(Items(f, "pnlSection4_")(0)) = "0100"))
        OnUi(Sub()
                 For Each chk In chkSiuCh : chk.Checked = False : Next
                 f.ToolStripButtonEdit.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub RotateTurnsALaneThroughTheFourDirections()
        StartProgram()
        Dim seen = OnUi(Function()
                            Dim f = FreshMap()
                            f.ToolStripButtonNewLane.PerformClick()
                            Dim lane = Items(f, "pnlLane_")(0)
                            Dim s = lane.Direction.ToString & lane.Width
                            For i = 1 To 4
                                f.ToolStripButtonRotate.PerformClick()
                                s &= " " & lane.Direction.ToString & lane.Width
                            Next
                            Return s
                        End Function)
        Assert.Equal("West100 North50 East100 South50 West100", seen)
    End Sub

    ''' <summary>A label added from the toolbar draws its text inside its border.</summary>
    <Fact>
    Public Sub LabelDrawsItsText()
        StartProgram()
        OnUi(Sub()
                 Dim f = FreshMap()
                 Dialog(Sub() CyberCabinet.My.Forms.FrmMapLabel.txtLabel.Text = "Main St")
                 Application.SetCompatibleTextRenderingDefault(False) ' as My.Application sets it
                 Try
                     f.ToolStripButtonNewLabel.PerformClick()
                 Finally
                     Application.SetCompatibleTextRenderingDefault(True)
                 End Try
                 Dim Lbl = Items(f, "pnlLabel_").Single().Controls(0).Controls.OfType(Of Label)().Single()
                 f.BringToFront()
                 Application.DoEvents()
                 Using b As New Bitmap(Lbl.Width, Lbl.Height), g = Graphics.FromImage(b)
                     g.CopyFromScreen(Lbl.PointToScreen(Point.Empty), Point.Empty, b.Size) ' as drawn on the screen
                     Assert.Contains(Enumerable.Range(2, b.Width - 4), Function(x) Enumerable.Range(2, b.Height - 4).Any(Function(y) b.GetPixel(x, y).GetBrightness() < 0.5))
                 End Using
             End Sub)
    End Sub

    ''' <summary>
    ''' A mouse move still queued for a paver when File > New clears the map (the pointer over it as
    ''' the box closes) does nothing.
    ''' </summary>
    <Fact>
    Public Sub EventQueuedForAClearedItemDoesNothing()
        StartProgram()
        Dim Thrown As Exception = Nothing
        Dim Catcher As Threading.ThreadExceptionEventHandler = Sub(s, e) Thrown = e.Exception
        OnUi(Sub()
                 Dim f = FreshMap()
                 f.ToolStripButtonNewPaver.PerformClick()
                 Dim Paver = Items(f, "pnlPaver_").Single()
                 Dim Handle = Paver.Handle, Msg = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
                 WhenModal(Sub(d) d.DialogResult = DialogResult.Yes)
                 f.ToolStripButtonNewMap.PerformClick()
                 ' A mouse move (WM_MOUSEMOVE) for the paver in Mono's message queue.
                 GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(IntPtr), Msg, GetType(IntPtr), GetType(IntPtr)}, Nothing).Invoke(Nothing, {Handle, [Enum].ToObject(Msg, &H200), IntPtr.Zero, New IntPtr(&H20002)})
                 AddHandler Application.ThreadException, Catcher
                 Application.DoEvents()
                 RemoveHandler Application.ThreadException, Catcher
                 Assert.Empty(Items(f, "pnlPaver_"))
             End Sub)
        Assert.Null(Thrown)
    End Sub

    <Fact>
    Public Sub DuplicateCopiesEachSelectedItemOnce()
        StartProgram()
        OnUi(Sub()
                 Dim f = FreshMap()
                 f.ToolStripButtonNewLane.PerformClick()
                 f.ToolStripButtonNewLane.PerformClick()
                 f.ToolStripButtonNewPaver.PerformClick()
                 f.SelectItem(0, True, True) 'the first lane, with the paver (selected when added)
                 f.ToolStripButtonDuplicate.PerformClick()
                 Dim lanes = Items(f, "pnlLane_")
                 Assert.Equal(3, lanes.Count)
                 Assert.Equal(2, Items(f, "pnlPaver_").Count)
                 Assert.Equal(lanes(0).Location + New Size(20, 20), lanes(2).Location)
             End Sub)
    End Sub
End Class
