Imports Microsoft.Win32
Imports System.Collections.Generic

''' <summary>
''' Test helpers: a fresh registry and stand-in folder for each test, the program's main window
''' as the program itself creates it, message pumping, and answers to the message boxes it shows.
''' </summary>
Friend Module Ui
    Public Const ScannerKey As String = "SOFTWARE\OLEForRetail\ServiceOPOS\Scanner\"
    Public Const ScaleKey As String = "SOFTWARE\OLEForRetail\ServiceOPOS\Scale\"
    Public Const AdminKey As String = OposAdmin.OposTools.OposRegistry.RegPathOposAdmin
    Public Const ServiceInfoKey As String = OposAdmin.OposTools.OposRegistry.RegPathRootServiceInfo

    ''' <summary>Message boxes answered so far: caption and text.</summary>
    Public ReadOnly Answered As New List(Of String)

    ''' <summary>Empties the registry the program uses and the stand-in folder; the wizard stays off unless asked.</summary>
    Public Sub FreshRegistry(Optional ByVal wizard As Boolean = False)
        For Each root As RegistryKey In {Registry.LocalMachine, Registry.CurrentUser}
            For Each name As String In {"SOFTWARE\OLEForRetail", AdminKey}
                Try
                    root.DeleteSubKeyTree(name)
                Catch ex As ArgumentException
                End Try
            Next
        Next
        If Not wizard Then Registry.CurrentUser.CreateSubKey(AdminKey).SetValue("StartupWizard", "1")
        For Each f As String In IO.Directory.GetFiles(Environment.GetEnvironmentVariable("OPOS_STANDIN_DIR"))
            IO.File.Delete(f)
        Next
        Answered.Clear()
    End Sub

    Public Function DeviceFile(ByVal name As String) As String
        Return IO.Path.Combine(Environment.GetEnvironmentVariable("OPOS_STANDIN_DIR"), name)
    End Function

    Public Sub WriteProfile(ByVal key As String, ByVal ParamArray nameValues() As String)
        Dim k As RegistryKey = Registry.LocalMachine.CreateSubKey(key)
        For i As Integer = 0 To nameValues.Length - 1 Step 2
            k.SetValue(nameValues(i), nameValues(i + 1))
        Next
        k.Close()
    End Sub

    Public Function ReadValue(ByVal key As String, ByVal name As String) As String
        Dim k As RegistryKey = Registry.LocalMachine.OpenSubKey(key)
        If k Is Nothing Then Return Nothing
        Return CStr(k.GetValue(name))
    End Function

    ''' <summary>Shows the program's main window (its default instance, as the dialogs reach it) and waits for its Load.</summary>
    Public Function OpenMain() As OposAdmin.MainForm
        Dim f As OposAdmin.MainForm = OposAdmin.My.MyProject.Forms.MainForm
        f.Show()
        Pump(300)
        Return f
    End Function

    Public Sub CloseMain(ByVal f As Form)
        f.Close()
        Pump(100)
        OposAdmin.My.MyProject.Forms.MainForm = Nothing
    End Sub

    ''' <summary>Clicks a control as the pointer does, through its OnClick.</summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Pump(100)
    End Sub

    ''' <summary>
    ''' Runs an action that shows a modal dialog of type T; when the dialog shows, act is run on it
    ''' and the dialog is closed if act left it open, then disposed once action returns (Mono's
    ''' finalizer of an undisposed owned dialog lays out its disposed owner and ends the run).
    ''' An exception in act is thrown afterwards.
    ''' </summary>
    Public Sub OnDialog(Of T As Form)(ByVal act As Action(Of T), ByVal action As Action)
        Dim failure As Exception = Nothing
        Dim seen As Form = Nothing
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If TypeOf f Is T AndAlso f.Visible Then
                                        tm.Stop()
                                        seen = f
                                        Try
                                            act(DirectCast(f, T))
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                        If f.Visible Then f.Close()
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
        Try
            action()
        Finally
            tm.Stop()
            tm.Dispose()
            If seen IsNot Nothing Then seen.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("in dialog", failure)
        Assert.True(seen IsNot Nothing, GetType(T).Name & " did not open")
    End Sub

    ''' <summary>Finds the open window of the given type.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Pumps messages until the condition holds or the time runs out; returns the condition.</summary>
    Public Function Pump(ByVal ms As Integer, Optional ByVal until As Func(Of Boolean) = Nothing) As Boolean
        Dim stopAt As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If until IsNot Nothing AndAlso until() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < stopAt
        Return until IsNot Nothing AndAlso until()
    End Function

    ''' <summary>
    ''' Runs an action that may show message boxes and answers each with the given result,
    ''' recording its caption and text in Answered.
    ''' </summary>
    Public Sub Answering(ByVal result As DialogResult, ByVal action As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                       Dim text As Object = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                       Answered.Add(f.Text & ": " & CStr(text))
                                       f.DialogResult = result
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub
End Module
