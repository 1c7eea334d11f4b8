' Shared helper routines for the main form: a whole-screen visibility check for forms, capped
' serial logging into one of two logs, file-name extraction from a path, switching polling timers
' and a background listener on FrmMain, and a WMI lookup of a USB serial device. The routines work
' on module-level state such as SerialLog1, SerialLog2, SerialLog1Active and Sb1ListenerActive,
' and on controls owned by FrmMain and FrmCMU. Option Compare Text makes plain string comparisons
' in the module case-insensitive.
Option Compare Text

Imports System.Management

Module ModuleRoutines

    Public Function IsOnScreen(ByVal form As Form) As Boolean
        '  This method is used to determine if the specified form is visible
        '  onscreen.

        Dim screens As Screen() = Screen.AllScreens

        For Each screen As Screen In screens
            Dim formRectangle As New Rectangle(form.Left, form.Top,
            form.Width, form.Height)

            ' The whole form rectangle must fit inside a single screen's working area, so a form
            ' spanning two monitors returns False.
            If screen.WorkingArea.Contains(formRectangle) Then
                Return True
            End If
        Next

        Return False
    End Function


    Public Sub SerialLogAdd(frametype As String, buffer() As Byte)
        Dim ThisTime As DateTime = DateTime.Now

        ' Each add drops the record at index 0 once the count passes SerialLogLength, so a log
        ' holding SerialLogLength records stays at that size.
        If SerialLog1Active Then
            SerialLog1.Add(New SerialRecord(ThisTime, frametype, buffer))
            If SerialLog1.Count > SerialLogLength Then
                SerialLog1.Remove(SerialLog1(0))
            End If
        Else
            SerialLog2.Add(New SerialRecord(ThisTime, frametype, buffer))
            If SerialLog2.Count > SerialLogLength Then
                SerialLog2.Remove(SerialLog2(0))
            End If
        End If
    End Sub


    Public Function GetFileName(filepath As String) As String
        Dim p1 As Integer = filepath.LastIndexOf("\")
        Dim p2 As Integer = filepath.LastIndexOf(".")

        ' Returns the text after the last backslash, so "C:\logs\a.txt" gives "a.txt"; with no
        ' backslash p1 is -1 and the whole string comes back.
        Return filepath.Substring(p1 + 1, Len(filepath) - p1 - 1)
    End Function


    Public Sub TimerPollSiuEnable(action As Boolean)
        '  Enable/Disable the 1 sec timer used to poll the SIU status (PE's).

        FrmMain.TimerPollSiu.Enabled = action

        If action = True Then
            FrmMain.btnPollSiuControl.Text = "Stop Poll"
            FrmMain.btnPollSiuControl.BackColor = SystemColors.ControlDark
        Else
            FrmMain.btnPollSiuControl.Text = "Start Poll"
            FrmMain.btnPollSiuControl.BackColor = Color.LightGreen
        End If
    End Sub


    Public Sub TimerPollCuEnable(action As Boolean)
        '  Enable/Disable the timer used for CU Comm Test mode.

        If action = True Then
            FrmMain.btnPollCuControl.Text = "Stop CU Comm"
            FrmMain.btnPollCuControl.BackColor = SystemColors.ControlDark
            ' RunWorkerAsync throws if the worker is already running, so it starts only when idle.
            If FrmMain.BgwSB1Listener.IsBusy Then
            Else
                FrmMain.BgwSB1Listener.RunWorkerAsync()
            End If
            FrmMain.TimerRxTimeout.Enabled = True
            Sb1ListenerActive = True
        Else
            FrmMain.btnPollCuControl.Text = "Start CU Comm"
            If FrmMain.BgwSB1Listener.IsBusy Then
                ' CancelAsync only requests a stop; the worker must notice the request itself.
                FrmMain.BgwSB1Listener.CancelAsync()
            End If
            FrmMain.btnPollCuControl.BackColor = cFaultcolor
            Sb1ListenerActive = False
        End If

        ' TimerCuReceiver follows action in both branches, but TimerRxTimeout is only ever
        ' switched on here.
        FrmMain.TimerCuReceiver.Enabled = action
    End Sub


    Public Function DetectUSBDevice(DeviceName As String) As Boolean
        Try
            Using ManagementObjectSearch As New ManagementObjectSearcher("SELECT * From Win32_PnPEntity")
            Using Results As ManagementObjectCollection = ManagementObjectSearch.Get()

            For Each Item As ManagementObject In Results
                Dim Caption = CType(Item("Caption"), String)
                Dim DeviceID = CType(Item("DeviceID"), String)

                If InStr(Item.Path.ToString, "USB\\", CompareMethod.Text) Then
                    If InStr(Caption, DeviceName, CompareMethod.Text) > 0 Then
                        ' For a caption "Dev (COM5)", "(" is at 5 and ")" is at 10, so
                        ' Mid(caption, 6, 4) yields "COM5".
                        FrmCMU.MonitorKeyPortName = Mid(Caption, InStr(Caption, "(COM", CompareMethod.Text) + 1, InStr(Caption, ")", CompareMethod.Text) - InStr(Caption, "(COM", CompareMethod.Text) - 1)
                        Return True
                    End If
                End If

            Next
            End Using
            End Using
        Catch ex As Exception
        End Try

        ' Reached when no match is found or when the WMI query throws, because the exception is
        ' swallowed.
        Return False
    End Function
End Module
