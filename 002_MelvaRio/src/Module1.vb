' Restarts an application once a window it was handed has closed. Each command-line argument
' shaped like "/name:handle" supplies a window handle; the program polls the window list until
' that handle no longer appears, then reads the install directory and executable from saved VB
' settings and starts that executable in that directory. Any exception ends the work and asks the
' user to restart by hand.
Option Strict On
Module Module1

    Private Const GW_HWNDFIRST As Integer = 0
    Private Const GW_HWNDNEXT As Integer = 2
    Private Declare Function GetWindow Lib "user32.dll" (ByVal hwnd As Integer, ByVal wCmd As Integer) As Integer

    Sub Main(ByVal args() As String)
        ' An empty args array has an upper bound of -1, so a launch with no arguments stops here.
        If UBound(args) < 0 Then
            Console.WriteLine("You cannot start this program directly.")
            Exit Sub
        End If

        Dim argument As String = ""
        Dim argument_switches() As String
        Dim argument_values() As String
        Dim hwnd As String = ""
        Dim i As Short
        Dim sInsDirectory As String = ""
        Dim sEXE As String = ""

        Try
            Dim current As Long
            For i = 0 To CShort(UBound(args))
                argument = args(i)
                argument_switches = Split(argument, "/")

                ' For "/hwnd:1234" the split gives {"", "hwnd:1234"}; any text after a second
                ' slash is ignored.
                If UBound(argument_switches) > 0 Then
                    'we got a switch
                    argument_values = Split(argument_switches(1), ":")

                    ' Splitting "hwnd:1234" on colons gives {"hwnd", "1234"}, so hwnd becomes
                    ' "1234"; the switch name itself is never checked.
                    If UBound(argument_values) > 0 Then
                        'we got a value
                        hwnd = argument_values(1)

                        'Make sure we're working on top level windows.
                        Do
                            ' Each pass scans the windows afresh, from the first one beside the
                            ' passed window, until that window is gone.
                            current = GetWindow(CInt(hwnd), GW_HWNDFIRST)
                            Do While current <> 0
                                ' A non-numeric hwnd makes CInt throw, which goes to the Catch and
                                ' shows the manual-restart message.
                                If current = CDbl(hwnd) Then Exit Do
                                ' Stepping through the windows yields 0 once the list runs out,
                                ' which also ends the outer loop.
                                current = GetWindow(CInt(current), GW_HWNDNEXT)
                            Loop
                        Loop While current = CDbl(hwnd)

                        ' GetSetting returns the "" default when a key is missing; unless both
                        ' keys are set, nothing is started.
                        sInsDirectory = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "InstallDir", "")
                        sEXE = GetSetting("RenreLor Recipe Manager", "GlobalSettings", "AppEXE", "")
                        If (sInsDirectory <> "") And (sEXE <> "") Then
                            Dim p As New Process

                            p.StartInfo.WorkingDirectory = sInsDirectory
                            p.StartInfo.FileName = sEXE
                            p.Start()
                        End If
                    End If
                End If
            Next i
        Catch
            Console.WriteLine("An error occured while trying to restart the application")
            Console.WriteLine("Please restart it manually.")
            Console.WriteLine("Press any key to continue...")
            Console.Read()
        End Try
    End Sub

End Module
