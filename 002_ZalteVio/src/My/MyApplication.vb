' Loads this program's bundled libraries from embedded resource bytes when the runtime cannot find
' them as files, and logs unhandled exceptions instead of closing. The Startup handler registers
' ResolveAssemblies before other code needs those libraries. The resolver then answers each failed
' lookup by simple name.
Imports System.IO


Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Runs at startup, so the handler is in place before any form touches a bundled library.
        ''' </summary>
        Private Sub AppStart(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            'Load assembles from resource
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf ResolveAssemblies

        End Sub

        Private Function ResolveAssemblies(ByVal sender As Object, ByVal e As System.ResolveEventArgs) As System.Reflection.Assembly
            Dim AssemblyName As Object = New System.Reflection.AssemblyName(e.Name)
            ' A library loaded from its resource bytes before (no dynamic assembly, no file) is
            ' handed back, so that each loads once and its types stay the same types.
            For Each loaded As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If Not loaded.IsDynamic AndAlso loaded.Location = "" AndAlso loaded.GetName().Name = AssemblyName.Name Then Return loaded
            Next
            ' Names are compared exactly and case-sensitively. Each match loads a fresh in-memory
            ' copy from the resource of the same role; the loop above stops repeats.
            If AssemblyName.Name = "AudioPlayer2010" Then
                Return System.Reflection.Assembly.Load(My.Resources.AudioPlayer2010)
            ElseIf AssemblyName.Name = "CButtonLib" Then
                Return System.Reflection.Assembly.Load(My.Resources.CButtonLib)
            ElseIf AssemblyName.Name = "gTrackBar" Then
                Return System.Reflection.Assembly.Load(My.Resources.gTrackBar)
            ElseIf AssemblyName.Name = "gCursor" Then
                Return System.Reflection.Assembly.Load(My.Resources.gCursor)
            ElseIf AssemblyName.Name = "GridButtons" Then
                Return System.Reflection.Assembly.Load(My.Resources.GridButtons)
            ElseIf AssemblyName.Name = "Ludiosoft.ConfigurationFile" Then
                ' The requested name differs from its resource name here.
                Return System.Reflection.Assembly.Load(My.Resources.Veltalio_ConfigurationFile)
            ElseIf AssemblyName.Name = "Record Control 2010" Then
                Return System.Reflection.Assembly.Load(My.Resources.Record_Control_2010)
            ElseIf AssemblyName.Name = "WaveGraph" Then
                Return System.Reflection.Assembly.Load(My.Resources.WaveGraph)
            ElseIf AssemblyName.Name = "Winsock Orcas" Then
                Return System.Reflection.Assembly.Load(My.Resources.Winsock_Orcas)
            ElseIf AssemblyName.Name = "DaypartVisual" Then
                Return System.Reflection.Assembly.Load(My.Resources.DaypartVisual)
            ElseIf AssemblyName.Name = "ProgBar" Then
                Return System.Reflection.Assembly.Load(My.Resources.ProgBar)
            ElseIf AssemblyName.Name = "AudioLibrary" Then
                Return System.Reflection.Assembly.Load(My.Resources.AudioLibrary)
            End If

            ' Unknown names fall through, and the runtime raises its usual load failure.
            Return Nothing
        End Function

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            If Global.ZalteVio.Form1.debugmode = True Then
                ' The date in the file name gives one log per day. True appends to that day's file
                ' rather than overwriting it.
                Dim fs As New StreamWriter("c:\playout\systemlog\error" & Now.ToString("ddMMyyyy") & ".txt", True)
                fs.WriteLine(Now.ToString() & vbNewLine & e.Exception.ToString & vbNewLine & "----------------------------------------")
                fs.Close()
            End If
            ' Marks the exception handled so the application keeps running, whether or not it was
            ' logged.
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
