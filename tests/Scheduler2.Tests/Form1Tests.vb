Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports Scheduler_2
Imports Xunit

' The main form's handlers, clicked as a user would, against the SQL Server stand-in at the settings' address.
Public Class Form1Tests

    ' The scheduler's default playoutConnectionString.
    Private Const Database As String = "Data Source=127.0.0.1;Initial Catalog=playout;User ID=sa;Password=playout"

    ''' <summary>
    ''' Searches the whole control tree under parent and takes the first control with that name; it
    ''' throws if none is found or if the match is not a T.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Sql(ByVal text As String, ParamArray values() As Object) As Object
        Using conn As New SqlConnection(Database)
            conn.Open()
            Dim cmd As New SqlCommand(text, conn)
            For i As Integer = 0 To values.Length - 1
                ' The name comes from the index alone, so a query may refer to the same @pN more
                ' than once.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Inserts an Audio row for the artist and duration and returns its new ID. SCOPE_IDENTITY in
    ''' the same batch yields the identity just made as a decimal, which CInt turns into an Integer.
    ''' </summary>
    Private Shared Function AddAudio(ByVal artist As String, ByVal duration As Decimal) As Integer
        Return CInt(Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, AutoStop) VALUES ('x.mp3', @p0, 'Spot', @p1, 0); SELECT SCOPE_IDENTITY()", artist, duration))
    End Function

    ' Runs the click while a timer hands the first modal form that opens to answer (which closes it).
    Private Shared Function Answering(ByVal answer As Action(Of Form), ByVal click As Action) As Boolean
        ' Captured by the tick handler so the caller can tell whether any modal form showed up.
        Dim answered As Boolean = False
        ' A Windows Forms timer ticks on the UI thread, and a modal form's message loop keeps it
        ' ticking while click is still inside ShowDialog. If click opens no modal form, it just
        ' returns and the timer is disposed unused.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Takes the first open form that is both modal and visible,
                                       ' so a tick that fires before the dialog appears does
                                       ' nothing and waits for the next one.
                                       Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                       If dialog Is Nothing Then Exit Sub
                                       ' Stopped before answer runs so a later tick, fired while
                                       ' answer pumps messages, cannot hand the same dialog over
                                       ' twice.
                                       timer.Stop()
                                       answered = True
                                       answer(dialog)
                                   End Sub
            timer.Start()
            ' Runs synchronously: with a modal dialog it returns only after answer has closed it.
            click()
        End Using
        Return answered
    End Function

    ' Hands the control a window message as the mouse or keyboard would.
    Private Shared Sub Send(ByVal control As Control, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
        ' WndProc is protected, so it is reached by reflection and handles the message at once,
        ' without going through the message queue. Reading control.Handle creates the window if it
        ' has none yet.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        wndProc.Invoke(control, {Message.Create(control.Handle, msg, New IntPtr(wParam), New IntPtr(lParam))})
    End Sub

    ' Types the keys into the control: a key-down then a character message each.
    Private Shared Sub Type(ByVal control As Control, ByVal keys As String)
        For Each key As Char In keys
            ' The key-down carries the upper-cased character code as its key code, which matches
            ' the Keys value for letters, digits and Enter (13 for vbCr).
            Send(control, &H100, AscW(Char.ToUpper(key)), 0)
            ' The character message carries the character as typed, and this is what makes the
            ' text box insert it.
            Send(control, &H102, AscW(key), 0)
        Next
    End Sub

    ' Shows the main form logged in as the seeded administrator, on the given tab.
    Private Shared Function OpenAsAdmin(ByVal tab As String) As Form1
        ' Show raises Load, which fills the login combo before it is searched.
        Dim f As New Form1()
        f.Show()
        Dim users = Find(Of ComboBox)(f, "Combo_Loginuser")
        ' The combo's items are DataRowView rows, matched by their Username column. If no row is
        ' "admin", FindIndex gives -1 and nothing is selected.
        users.SelectedIndex = users.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) r("Username").ToString = "admin")
        Find(Of TextBox)(f, "TxtPassword").Text = "admin"
        Find(Of Button)(f, "But_Login").PerformClick()
        ' The tab is chosen only after login, because before that the administrator's tabs are
        ' disabled.
        Find(Of TabControl)(f, "TabControl1").SelectedTab = Find(Of TabPage)(f, tab)
        Return f
    End Function

    <Fact>
    Public Sub LoginOpensTheAdministratorsTabsOnlyWithTheRightPassword()
        Using f As New Form1()
            f.Show()
            Dim settings = Find(Of TabPage)(f, "Tab_Settings")
            ' Before any login the settings tab starts disabled.
            Assert.False(settings.Enabled)
            Dim users = Find(Of ComboBox)(f, "Combo_Loginuser")
            ' The rows behind the login combo hold DBNull in every Password column, so the
            ' password check has to happen somewhere other than these rows.
            Assert.All(users.Items.Cast(Of DataRowView)(), Sub(r) Assert.True(IsDBNull(r("Password"))))
            users.SelectedIndex = users.Items.Cast(Of DataRowView)().ToList().FindIndex(Function(r) r("Username").ToString = "admin")
            Find(Of TextBox)(f, "TxtPassword").Text = "nimda"
            ' A wrong password must raise a modal message, which Answering closes. The True result
            ' proves the message appeared.
            Assert.True(Answering(Sub(d) d.Close(), Sub() Find(Of Button)(f, "But_Login").PerformClick()))
            Assert.False(settings.Enabled)
            Find(Of TextBox)(f, "TxtPassword").Text = "admin"
            Find(Of Button)(f, "But_Login").PerformClick()
            ' With the right password no dialog comes up and the administrator's tabs become
            ' enabled.
            Assert.True(settings.Enabled)
            Assert.True(Find(Of TabPage)(f, "Tab_ClockEditor").Enabled)
            Find(Of Button)(f, "But_Logout").PerformClick()
            Assert.False(settings.Enabled)
            Assert.False(Find(Of TabPage)(f, "Tab_AudioManager").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClusterTimeKeepsTwoDroppedAdvertsInOrder()
        Dim first As Integer = AddAudio("Advert A", 30)
        Dim second As Integer = AddAudio("Advert B", 20.5D)
        ' A random hh:mm such as "07:42" keeps this run's cluster time apart from times already
        ' stored. It is also the key used to find the time row afterwards.
        Dim time As String = New Random().Next(0, 24).ToString("00") & ":" & New Random().Next(0, 60).ToString("00")
        Try
            Using f = OpenAsAdmin("Tab_AdvertClusters")
                Find(Of TextBox)(f, "AddAdTimeTextbox").Text = time
                Find(Of Button)(f, "But_AddTime").PerformClick()
                Dim details = Find(Of ListView)(f, "ClusterDetails")
                ' OnDragDrop is protected, so it is invoked by reflection with a DataObject whose
                ' text is the audio ID, as a drag from the audio list would deliver it.
                Dim drop = GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                For Each id As Integer In {first, second}
                    drop.Invoke(details, {New DragEventArgs(New DataObject(id.ToString), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)})
                Next
                ' The durations sum to 30 + 20.5 = 50.5 seconds, which the label shows as 00:50,
                ' with the half second dropped.
                Assert.Equal("Runtime : 00:50", Find(Of Label)(f, "Label_AdsRuntime").Text)
                ' The save button is looked up under the cluster tab, so the match comes from that
                ' tab.
                Find(Of Button)(Find(Of TabPage)(f, "Tab_AdvertClusters"), "But_Save").PerformClick()

                ' The time is stored as the same "hh:mm" text that was typed into the box.
                Dim timeId = Sql("SELECT ID FROM AdvertClusterTimes WHERE ClusterTime = @p0", time)
                ' Priorities follow drop order: the first ID dropped gets priority 1 and the
                ' second gets priority 2.
                Assert.Equal(first, CInt(Sql("SELECT AdvertID FROM AdvertClusters WHERE ClusterTimeID = @p0 AND ClusterPriority = 1", timeId)))
                Assert.Equal(second, CInt(Sql("SELECT AdvertID FROM AdvertClusters WHERE ClusterTimeID = @p0 AND ClusterPriority = 2", timeId)))
                ' Exactly two rows show that saving wrote each dropped advert once.
                Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM AdvertClusters WHERE ClusterTimeID = @p0", timeId)))

                Find(Of Button)(f, "But_RemoveTime").PerformClick()
                ' Removing the time also removes every cluster row that points to it.
                Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM AdvertClusters WHERE ClusterTimeID = @p0", timeId)))
            End Using
        Finally
            ' Only the Audio rows are deleted here, and this runs even when an assertion above
            ' fails.
            Sql("DELETE FROM Audio WHERE ID IN (@p0, @p1)", first, second)
        End Try
    End Sub

    <Fact>
    Public Sub ClusterTimeTypedIntoItsBoxIsAdded()
        Dim time As String = New Random().Next(0, 24).ToString("00") & ":" & New Random().Next(0, 60).ToString("00")
        Try
            Using f = OpenAsAdmin("Tab_AdvertClusters")
                Dim box = Find(Of TextBox)(f, "AddAdTimeTextbox")
                ' A click in the middle of the box, then the time typed.
                Dim middle As Integer = (box.Height \ 2) << 16 Or (box.Width \ 2)
                ' A button-down then a button-up at the same point gives the box focus and places
                ' the caret, as a real click would.
                Send(box, &H201, 1, middle)
                Send(box, &H202, 0, middle)
                Type(box, time)
                ' No modal message during the add means the typed text was accepted as a time.
                Assert.False(Answering(Sub(d) d.Close(), Sub() Find(Of Button)(f, "But_AddTime").PerformClick()))
                ' Exactly one row, so the add did not store the time twice.
                Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM AdvertClusterTimes WHERE ClusterTime = @p0", time)))
            End Using
        Finally
            Sql("DELETE FROM AdvertClusterTimes WHERE ClusterTime = @p0", time)
        End Try
    End Sub

    <Fact>
    Public Sub VoicetrackSettingsAreWrittenUnderTheNamesThePlayoutReads()
        Dim names() As String = {"VTFolder", "VTDucking", "FadeDuration"}
        ' ToArray runs the queries now, before the form changes anything, so the Finally block can
        ' put back the earlier values.
        Dim before = names.Select(Function(n) Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = @p0", n)).ToArray()
        Try
            Using f = OpenAsAdmin("Tab_Settings")
                Find(Of TextBox)(f, "TextBoxVTFolder").Text = "/srv/vt"
                Find(Of NumericUpDown)(f, "NumericUpDownVTDuck").Value = 30
                Find(Of NumericUpDown)(f, "NumericUpDownFadeDuration").Value = 3500
                ' Only this button writes the three values. The form is disposed before they are
                ' read back.
                Find(Of Button)(f, "ButtonVTSet").PerformClick()
            End Using
            ' Values are read back as text, so the numbers are compared as strings such as "30"
            ' and "3500".
            Assert.Equal("/srv/vt", Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'VTFolder'"))
            Assert.Equal("30", Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'VTDucking'"))
            Assert.Equal("3500", Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'FadeDuration'"))
        Finally
            For i As Integer = 0 To names.Length - 1
                ' Each variable gets back the value it had before the test, even when an assertion
                ' failed.
                Sql("UPDATE EXTERNALUPDATE SET Value = @p1 WHERE Variable = @p0", names(i), before(i))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub RelatedArtistsAreAddedAndSavedWithTheirSecondaryArtist()
        ' A GUID suffix makes the artist name unique, so the test's rows can be found and removed
        ' without touching others.
        Dim primary As String = "Primary " & Guid.NewGuid().ToString("N")
        Dim secondary As String = "Secondary " & Guid.NewGuid().ToString("N")
        ' Audio rows for both names make them appear in the list of available artists.
        Dim ids() As Integer = {AddAudio(primary, 200), AddAudio(secondary, 200)}
        Try
            Using f = OpenAsAdmin("Tab_RelatedArtists")
                Dim available = Find(Of ListBox)(f, "ListBox_AvailableArtists")
                ' The list holds plain strings, so the item is chosen by its name.
                available.SelectedItem = primary
                ' Adding a new entry creates one RelatedArtists row for the selected primary
                ' artist straight away.
                Find(Of Button)(f, "Button_RelatedArtists_AddNew").PerformClick()
                Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM RelatedArtists WHERE PrimaryArtist = @p0", primary)))
                available.SelectedItem = secondary
                Find(Of Button)(f, "Button_RelatedArtistsAddToSecondary").PerformClick()
                Find(Of Button)(f, "Button_RelatedArtistsSave").PerformClick()
                ' After one secondary artist is added and saved, the column holds exactly that
                ' name.
                Assert.Equal(secondary, Sql("SELECT SecondaryArtists FROM RelatedArtists WHERE PrimaryArtist = @p0", primary))
                Find(Of Button)(f, "Button_RelatedArtists_DeleteRow").PerformClick()
                Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM RelatedArtists WHERE PrimaryArtist = @p0", primary)))
            End Using
        Finally
            Sql("DELETE FROM Audio WHERE ID IN (@p0, @p1)", ids(0), ids(1))
            ' Removes the RelatedArtists row in case the test stopped before the delete button
            ' ran.
            Sql("DELETE FROM RelatedArtists WHERE PrimaryArtist = @p0", primary)
        End Try
    End Sub

    <Fact>
    Public Sub AuditRefreshShowsThePickedDaysRowsAndOnlyOnAirOnesWhenTicked()
        Dim artist As String = "Audit " & Guid.NewGuid().ToString("N")
        Dim insert As String = "INSERT INTO AuditTransactions (DateTime, EventType, Artist, Title, FaderOpen, AirState) VALUES (@p0, 'Played', @p1, @p2, 'True', @p3)"
        ' Two rows fall today, at 09:00 on air and 10:00 off air, and one falls yesterday.
        ' AirState is stored as the text "True" or "False".
        Sql(insert, Today.AddHours(9), artist, "On air today", "True")
        Sql(insert, Today.AddHours(10), artist, "Off air today", "False")
        Sql(insert, Today.AddDays(-1).AddHours(9), artist, "Yesterday", "True")
        Try
            Using f = OpenAsAdmin("Tab_AuditLog")
                Dim grid = Find(Of DataGridView)(f, "AuditGrid")
                ' Re-evaluated on each call. It keeps only grid rows whose fourth cell holds this
                ' test's artist and returns their fifth cell (the title), in grid order.
                Dim shown = Function() grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(3).Value.ToString = artist).Select(Function(r) r.Cells(4).Value.ToString).ToList()
                Find(Of DateTimePicker)(f, "AuditDatePicker").Value = Today
                Find(Of Button)(f, "Audit_Refresh").PerformClick()
                ' Yesterday's row is left out, and today's rows come in time order, 09:00 before
                ' 10:00.
                Assert.Equal({"On air today", "Off air today"}, shown())
                Find(Of CheckBox)(f, "Audit_OnAir").Checked = True
                Find(Of Button)(f, "Audit_Refresh").PerformClick()
                ' With the on-air box ticked, the 10:00 row whose AirState is "False" drops out.
                Assert.Equal({"On air today"}, shown())
            End Using
        Finally
            Sql("DELETE FROM AuditTransactions WHERE Artist = @p0", artist)
        End Try
    End Sub

    <Fact>
    Public Sub ThemeNamesDialogSavesTheNamesAndShowsThemAgain()
        ' The earlier value is kept so the Finally block can restore it.
        Dim before = Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'Names_Tempo'")
        Try
            Using f = OpenAsAdmin("Tab_Settings")
                Dim button = Find(Of Button)(f, "Button_SetTempoThemes")
                Assert.True(Answering(Sub(d)
                                          ' Two names are entered on two lines, then the dialog is
                                          ' confirmed with OK.
                                          Find(Of TextBox)(d, "TextBox_TempoNames").Text = "Slow" & vbCrLf & "Fast"
                                          Find(Of Button)(d, "OK_Button").PerformClick()
                                      End Sub, Sub() button.PerformClick()))
                ' The lines are stored joined by "|", so "Slow", "Fast" becomes "Slow|Fast".
                Assert.Equal("Slow|Fast", f.GetExternalString("Names_Tempo"))
                Dim shown As String = Nothing
                ' Opening the dialog again is not asserted: it reads what the dialog shows and
                ' then cancels, leaving the stored value unchanged.
                Answering(Sub(d)
                              shown = Find(Of TextBox)(d, "TextBox_TempoNames").Text
                              Find(Of Button)(d, "Cancel_Button").PerformClick()
                          End Sub, Sub() button.PerformClick())
                ' The stored "Slow|Fast" is split back into one line per name.
                Assert.Equal("Slow" & vbCrLf & "Fast", shown)
            End Using
        Finally
            Sql("UPDATE EXTERNALUPDATE SET Value = @p0 WHERE Variable = 'Names_Tempo'", before)
        End Try
    End Sub

    <Fact>
    Public Sub ThemeNameAddedOnANewLineWithTheEnterKeyIsANameOfItsOwn()
        Dim before = Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'Names_Tempo'")
        ' Two names are preset so the typed line becomes the third.
        Sql("UPDATE EXTERNALUPDATE SET Value = 'Slow|Fast' WHERE Variable = 'Names_Tempo'")
        Try
            Using f = OpenAsAdmin("Tab_Settings")
                Assert.True(Answering(Sub(d)
                                          Dim box = Find(Of TextBox)(d, "TextBox_TempoNames")
                                          ' Moves the caret to the end of the text so the Enter
                                          ' key starts a new line after "Fast".
                                          box.Select(box.TextLength, 0)
                                          Type(box, vbCr & "Medium")
                                          Find(Of Button)(d, "OK_Button").PerformClick()
                                      End Sub, Sub() Find(Of Button)(f, "Button_SetTempoThemes").PerformClick()))
                ' The Enter key adds a line break, so "Medium" is saved as a name of its own.
                Assert.Equal("Slow|Fast|Medium", f.GetExternalString("Names_Tempo"))
            End Using
        Finally
            Sql("UPDATE EXTERNALUPDATE SET Value = @p0 WHERE Variable = 'Names_Tempo'", before)
        End Try
    End Sub

    <Fact>
    Public Sub ClockLineAttributesAreSavedThroughTheDialog()
        ' A six-digit random ID keeps this clock apart from existing ones. It is also used to
        ' delete the clock's rows afterwards.
        Dim clock As Integer = New Random().Next(100000, 999999)
        Dim before = Sql("SELECT Value FROM EXTERNALUPDATE WHERE Variable = 'Names_Tempo'")
        ' The tempo combo in the attributes dialog offers these names.
        Sql("UPDATE EXTERNALUPDATE SET Value = 'Slow|Fast' WHERE Variable = 'Names_Tempo'")
        Sql("INSERT INTO SchedulerClockList ([Clock Name], ClockID) VALUES (@p0, @p1)", "Clock " & clock, clock)
        ' Both lines sit on 1900-01-01, so only the time of day matters. This first line's ID is
        ' kept for the XML check.
        Dim line = Sql("INSERT INTO SchedulerClock (DisplayText, Type, ClockTime, MemberOfClock, PositionInClock) VALUES ('Music', 'Category', @p0, @p1, 1); SELECT SCOPE_IDENTITY()", New Date(1900, 1, 1, 0, 0, 0), clock)
        Sql("INSERT INTO SchedulerClock (DisplayText, Type, ClockTime, MemberOfClock, PositionInClock) VALUES ('News', 'Event', @p0, @p1, 2)", New Date(1900, 1, 1, 0, 45, 0), clock)
        Try
            Using f = OpenAsAdmin("Tab_ClockEditor")
                Dim editor = Find(Of ClockEditor)(f, "ClockEditor1")
                ' Choosing the clock in the combo loads its lines into the grid.
                Find(Of ComboBox)(editor, "ComboBox_Clock").SelectedValue = clock
                Assert.Equal(2, Find(Of DataGridView)(editor, "DataGridView_Lines").Rows.Count)
                Assert.True(Answering(Sub(d)
                                          Find(Of ComboBox)(d, "ComboBox_Tempo").SelectedItem = "Fast"
                                          Find(Of Button)(d, "OK_Button").PerformClick()
                                      End Sub, Sub() Find(Of Button)(editor, "Button_Attributes").PerformClick()))
                ' The attributes are saved as "|Key=Value" pairs in the XML column of the line
                ' checked, which is the first line (ID line).
                Assert.Equal("|Tempo1=Fast|TempoOptional=False", Sql("SELECT XML FROM SchedulerClock WHERE ID = @p0", line))
            End Using
        Finally
            Sql("DELETE FROM SchedulerClock WHERE MemberOfClock = @p0", clock)
            Sql("DELETE FROM SchedulerClockList WHERE ClockID = @p0", clock)
            Sql("UPDATE EXTERNALUPDATE SET Value = @p0 WHERE Variable = 'Names_Tempo'", before)
        End Try
    End Sub

    ' Adds a clock whose one line insertLine inserts (@p0 the clock, @p1 a time), answers the line's
    ' attributes dialog with answer (if any) and OK, and gives the line's XML as saved.
    Private Shared Function EditedAttributes(ByVal insertLine As String, Optional ByVal answer As Action(Of Form) = Nothing) As Object
        ' The clock ID is random, as in the test above.
        Dim clock As Integer = New Random().Next(100000, 999999)
        Sql("INSERT INTO SchedulerClockList ([Clock Name], ClockID) VALUES (@p0, @p1)", "Clock " & clock, clock)
        Try
            ' SCOPE_IDENTITY is appended so the new line's ID comes back. The date is midnight on
            ' 1900-01-01.
            Dim line = Sql(insertLine & "; SELECT SCOPE_IDENTITY()", clock, New Date(1900, 1, 1))
            Using f = OpenAsAdmin("Tab_ClockEditor")
                Dim editor = Find(Of ClockEditor)(f, "ClockEditor1")
                Find(Of ComboBox)(editor, "ComboBox_Clock").SelectedValue = clock
                Assert.True(Answering(Sub(d)
                                          ' With no answer given the dialog is confirmed
                                          ' unchanged, so whatever the line already held goes
                                          ' through OK.
                                          answer?.Invoke(d)
                                          Find(Of Button)(d, "OK_Button").PerformClick()
                                      End Sub, Sub() Find(Of Button)(editor, "Button_Attributes").PerformClick()))
            End Using
            ' The XML is read after the form is disposed. The result is fixed before the Finally
            ' block deletes the rows.
            Return Sql("SELECT XML FROM SchedulerClock WHERE ID = @p0", line)
        Finally
            Sql("DELETE FROM SchedulerClock WHERE MemberOfClock = @p0", clock)
            Sql("DELETE FROM SchedulerClockList WHERE ClockID = @p0", clock)
        End Try
    End Function

    <Fact>
    Public Sub ClockLineKeepsItsEndTypeWhenItsAttributesAreOpenedAgain()
        ' A line that already holds an end type keeps it unchanged when the dialog is opened and
        ' confirmed with OK.
        Assert.Equal("|EndingType=Fade", EditedAttributes("INSERT INTO SchedulerClock (Type, ClockTime, MemberOfClock, XML) VALUES ('Category', @p1, @p0, '|EndingType=Fade')"))
    End Sub

    <Fact>
    Public Sub ClockLineKeepsAChartPositionTypedIntoItsBox()
        Assert.Equal("|ChartType=Exactly|ChartPos=7|ChartOptional=False", EditedAttributes("INSERT INTO SchedulerClock (Type, ClockTime, MemberOfClock) VALUES ('Category', @p1, @p0)",
            Sub(d)
                Find(Of ComboBox)(d, "ComboBox_Chart").SelectedItem = "Exactly"
                ' A NumericUpDown edits its value through an inner TextBox. Typing into that box,
                ' as a user would, goes through the control's own text parsing.
                Dim box = Find(Of NumericUpDown)(d, "NumericUpDown_Chart").Controls.OfType(Of TextBox)().Single()
                ' Selecting everything first makes "7" replace the current value rather than add
                ' to it.
                box.SelectAll()
                Type(box, "7")
            End Sub))
    End Sub

    <Fact>
    Public Sub ClockLineWrittenByPlainSqlTakesItsAttributes()
        ' This line has no DisplayText and no PositionInClock, and its time is a plain string
        ' literal. The end type is set by the combo's Text, not by an item.
        Assert.Equal("|EndingType=End", EditedAttributes("INSERT INTO SchedulerClock (Type, ClockTime, MemberOfClock) VALUES ('Category', '1900-01-01 00:15:00', @p0)",
            Sub(d) Find(Of ComboBox)(d, "ComboBox_EndType").Text = "End"))
    End Sub

    <Fact>
    Public Sub ClockChartHasASliceALineSizedByTheTimeToTheNextLine()
        Dim clock As Integer = New Random().Next(100000, 999999)
        Sql("INSERT INTO SchedulerClockList ([Clock Name], ClockID) VALUES (@p0, @p1)", "Clock " & clock, clock)
        Sql("INSERT INTO SchedulerClock (DisplayText, Type, ClockTime, MemberOfClock, PositionInClock) VALUES ('Music', 'Category', @p0, @p1, 1)", New Date(1900, 1, 1, 0, 0, 0), clock)
        Sql("INSERT INTO SchedulerClock (DisplayText, Type, ClockTime, MemberOfClock, PositionInClock) VALUES ('News', 'Event', @p0, @p1, 2)", New Date(1900, 1, 1, 0, 45, 0), clock)
        Try
            Using f = OpenAsAdmin("Tab_ClockEditor")
                Dim editor = Find(Of ClockEditor)(f, "ClockEditor1")
                Find(Of ComboBox)(editor, "ComboBox_Clock").SelectedValue = clock
                Find(Of Button)(editor, "Button_PieChart").PerformClick()
                ' The chart window opens as a normal, non-modal form. It is found among the open
                ' forms and closed by disposing it.
                Using chart = Application.OpenForms.OfType(Of PieChart)().Single()
                    Dim points = Find(Of Chart)(chart, "Chrt").Series("ChartInv").Points
                    ' Each label is the line's Type, then a space, then its DisplayText.
                    Assert.Equal({"Category Music", "Event News"}, points.Select(Function(p) p.AxisLabel))
                    ' The first slice runs from 00:00 to the next line at 00:45, which is 2700
                    ' seconds. The last one runs to the end of the hour, 3600 − 2700 = 900.
                    Assert.Equal({2700.0, 900.0}, points.Select(Function(p) p.YValues(0)))
                    ' Category and Event lines get different colours: red and blue here.
                    Assert.Equal({Color.Red, Color.Blue}, points.Select(Function(p) p.Color))
                End Using
            End Using
        Finally
            Sql("DELETE FROM SchedulerClock WHERE MemberOfClock = @p0", clock)
            Sql("DELETE FROM SchedulerClockList WHERE ClockID = @p0", clock)
        End Try
    End Sub
End Class
