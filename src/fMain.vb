' Main window of a Windows Forms test tool that declares the native entry points of
' SMKBABEL_HOSTDRIVER.dll and opens the tool's other forms. On load it calls start_JALTALORBabel
' once and ends the process unless the result is 1, so the buttons and link that show fGear,
' fWheel, fGShift and fAbout can only be used after the native module has started. The
' declarations are Public Shared, so other code can call them through fMain without an instance.
' All of them use the Cdecl convention, in which the caller clears the arguments from the stack.
Imports System.Runtime.InteropServices

Public Class fMain


    ' GENERIC FUNCTIONS 
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="start_JALTALORBabel", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function start_JALTALORBabel() As Integer
    End Function
    ''' <summary>
    ''' Integer arguments cross as 32-bit signed values, and each FFB_ call hands its 32-bit integer
    ''' status back unchanged.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_setActive", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_setActive(ByVal i As Integer) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_setLock", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_setLock(ByVal i As Integer) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_setVehicleStarted", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_setVehicleStarted(ByVal i As Integer) As Integer
    End Function
    ''' <summary>
    ''' Single maps to a 32-bit native float, so the value is passed without conversion.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_setStrongness", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_setStrongness(ByVal i As Single) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_setSpeed", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_setSpeed(ByVal i As Single) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_getStatus", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_getStatus() As Integer
    End Function
    ''' <summary>
    ''' The native side takes these three floats by position, so reordering the parameters here
    ''' would silently change their meaning.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_updateWheelParameters", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_updateWheelParameters(ByVal st_wheel_left_airpressure As Single, ByVal st_wheel_right_airpressure As Single, ByVal st_wheel_type As Single) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_updateRoadParameters", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_updateRoadParameters(ByVal st_road_friction As Single, ByVal st_road_rugosity As Single) As Integer
    End Function
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="FFB_updateDynamicParameters", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function FFB_updateDynamicParameters(ByVal st_vehicle_speed As Single, ByVal st_wheel_left_lateralforce As Single, ByVal st_wheel_left_shock As Single, ByVal st_wheel_right_lateralforce As Single, ByVal st_wheel_right_shock As Single) As Integer
    End Function
    ' END GENERIC FUNCTIONS

    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="getValue_JALTALORBabel", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function getValue_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> ByVal s As String) As Single
    End Function
    ''' <summary>
    ''' The MarshalAs attribute overrides CharSet.Unicode, so the key goes out as a null-terminated
    ''' ANSI string. The Boolean result is read as a 4-byte Win32 BOOL, where any nonzero value
    ''' becomes True.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="setValue_JALTALORBabel", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function setValue_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> ByVal s As String, value As Single) As Boolean
    End Function


    ''' <summary>
    ''' Same marshaling as getValue_JALTALORBabel: an ANSI key goes in and a Single comes out.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="getAIValueForCalibration_JALTALORBabel", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function getAIValueForCalibration_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> ByVal s As String) As Single
    End Function
    ''' <summary>
    ''' Two Single values follow the ANSI key, and the result is an integer status.
    ''' </summary>
    <DllImport("SMKBABEL_HOSTDRIVER.dll", EntryPoint:="setCalibration_JALTALORBabel", CharSet:=CharSet.Unicode, CallingConvention:=CallingConvention.Cdecl)>
    Public Shared Function setCalibration_JALTALORBabel(<MarshalAs(UnmanagedType.LPStr)> ByVal s As String, valueA As Single, valueB As Single) As Integer
    End Function

    Private st_road_friction As Integer
    Private st_road_rugosity As Integer
    Private st_vehicle_speed As Integer
    Private st_wheel_left_airpressure As Integer
    Private st_wheel_left_lateralforce As Integer
    Private st_wheel_left_shock As Integer
    Private st_wheel_right_airpressure As Integer
    Private st_wheel_right_lateralforce As Integer
    Private st_wheel_right_shock As Integer
    Private st_wheel_type As Integer

    ''' <summary>
    ''' Shows the Visual Basic default instance, so repeated clicks reuse the same open form rather
    ''' than creating new ones. Show is modeless, so this window stays usable.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        fAbout.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        fGear.Show()
    End Sub

    Private Sub OvalShape1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs before the form first appears, which makes the native start the gate for the whole
    ''' tool.
    ''' </summary>
    Private Sub fMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim start = start_JALTALORBabel()

        ' Any other result counts as failure. For example, a 0 gives the message "Error code: 0".
        If start <> 1 Then
            ' After the user dismisses the critical box, End stops the process at once, with no
            ' FormClosing events and no further form code.
            MsgBox("Error al conectar con módulo. Error code: " & start, MsgBoxStyle.Critical, "SMKMODULE_TESTER system message")
            End
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        fWheel.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        fGShift.Show()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
