<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user does: clicks that have no public trigger, waiting
''' while the windows run their timers, and answering the message boxes that a click opens.
''' </summary>
Module UI

    ''' <summary>
    ''' Gives the program's settings the values of this test project's config. Mono's settings
    ''' provider reads the entry assembly's config, and xunit's test domain has no entry assembly.
    ''' </summary>
    Sub UseTestConfig()
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Support_Center.My.MySettings"), Configuration.ClientSettingsSection)
        For Each setting As Configuration.SettingElement In section.Settings
            Global.Support_Center.My.MySettings.Default(setting.Name) = setting.Value.ValueXml.InnerText
        Next
    End Sub

    ''' <summary>Raises a control's or timer's own event, such as OnClick or OnTick.</summary>
    Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Lets the windows run until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>Runs a click; closes the message box it opens and returns its text, or Nothing.</summary>
    Function MessageOf(click As Action) As String
        Dim text As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End If
            End Sub
        closer.Start()
        click()
        closer.Dispose()
        Return text
    End Function

    ''' <summary>Closes every window that a test left open.</summary>
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Module
