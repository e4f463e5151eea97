''' <summary>
''' Starts the program as frm_Main_Load does after the splash screen, which reads the language file
''' (en.xml) and checks the licence: the tests begin behind that check. The form is not shown, so
''' its Load (and the splash screen) never runs.
''' </summary>
Public Module TestApp

    Public Function StartMainForm() As frm_Main
        Dim frm As frm_Main
        ' A new process starts with this False; an earlier test's form left it True.
        blnApplicationStarted = False
        frm = New frm_Main
        frm.InitGlobals()
        frm.ReadConfigFile()
        strLanguageFile = "en.xml"
        ReadLanguageFile(strLanguageFile)
        frm.InitMainForm()
        Return frm
    End Function

    ''' <summary>Calls a handler or helper of an object by name, as its event would.</summary>
    Public Function CallMember(ByVal objTarget As Object, ByVal strName As String, ByVal ParamArray objArgs() As Object) As Object
        Dim mi As Reflection.MethodInfo = objTarget.GetType().GetMethod(strName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        Try
            Return mi.Invoke(objTarget, objArgs)
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Reads a field of an object by name.</summary>
    Public Function GetField(ByVal objTarget As Object, ByVal strName As String) As Object
        Return objTarget.GetType().GetField(strName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(objTarget)
    End Function

    ''' <summary>
    ''' Runs action; each modal window (a dialog or a message box) that opens meanwhile is handed to
    ''' answer, which fills it in and closes it. Returns the texts of the windows seen, a message
    ''' box's title and message included.
    ''' </summary>
    Public Function WithDialogs(ByVal action As Action, ByVal answer As Action(Of Form)) As List(Of String)
        Dim lstSeen As New List(Of String)
        Dim lstHandled As New List(Of Form)
        Dim tmr As New Timer
        tmr.Interval = 50
        AddHandler tmr.Tick, Sub(s As Object, e As EventArgs)
                                 For Each frm As Form In Application.OpenForms
                                     If frm.Modal And frm.Visible And Not lstHandled.Contains(frm) Then
                                         lstHandled.Add(frm)
                                         lstSeen.Add(DialogText(frm))
                                         answer(frm)
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        Return lstSeen
    End Function

    ''' <summary>Runs a job as on a machine whose decimal separator is a comma (German).</summary>
    Public Function WithDecimalComma(Of T)(ByVal fnJob As Func(Of T)) As T
        Dim ciBefore As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Return fnJob()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = ciBefore
        End Try
    End Function

    ''' <summary>The title of a window, and the message of a message box.</summary>
    Public Function DialogText(ByVal frm As Form) As String
        Dim fi As Reflection.FieldInfo = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If fi Is Nothing Then Return frm.Text
        Return frm.Text & ": " & CStr(fi.GetValue(frm))
    End Function

    ''' <summary>Answers a message box or a dialog with the given button: Yes, No, OK, Cancel.</summary>
    Public Function Answer(ByVal drResult As DialogResult) As Action(Of Form)
        Return Sub(frm As Form)
                   frm.DialogResult = drResult
                   frm.Close()
               End Sub
    End Function

End Module
