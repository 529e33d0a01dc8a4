Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports ZalteVio
Imports Xunit

' The button box, file list, button set-up and free-licence dialog of ZalteVio, joined as Form1 joins
' them (default form instances, Form1's handlers), against the SQL Server stand-in at the settings'
' address. Controls are pressed the way Windows Forms delivers the mouse to them.
<Collection("ZalteVio program")>
Public Class ButtonAndFileListTests

    ''' <summary>
    ''' The program's assembly, reached through a public type, so that reflection can find its
    ''' Friend types such as My.MySettings and My.MyProject.
    ''' </summary>
    Private Shared ReadOnly Asm As Assembly = GetType(ButtonBox).Assembly
    ''' <summary>
    ''' NonPublic is included because designer fields are Friend and Control's OnMouseDown and
    ''' OnMouseUp are Protected; without it those lookups return Nothing.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' Reads the named property from the MySettings Default instance; a wrong name makes
    ''' GetProperty return Nothing, and the following call then throws a NullReferenceException.
    ''' </summary>
    Private Shared Function Setting(ByVal name As String) As Object
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        Return settings.GetProperty(name).GetValue(settings.GetProperty("Default").GetValue(Nothing))
    End Function

    ''' <summary>
    ''' Changes the value only on the in-memory Default instance; the licence test puts the old
    ''' value back in its Finally.
    ''' </summary>
    Private Shared Sub SetSetting(ByVal name As String, ByVal value As Object)
        Dim settings As Type = Asm.GetType("ZalteVio.My.MySettings")
        settings.GetProperty(name).SetValue(settings.GetProperty("Default").GetValue(Nothing), value)
    End Sub

    ' My.Forms.<name>: the default instance the program's own code reaches by the bare form name.
    Private Shared Function DefaultForm(ByVal name As String) As Form
        ' MyProject.Forms is a Friend Shared property, hence Static Or NonPublic; reading one of
        ' its form properties creates that form's default instance if it has none yet.
        Dim forms As Object = Asm.GetType("ZalteVio.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return forms.GetType().GetProperty(name, Flags).GetValue(forms)
    End Function

    ' A designer field (Friend WithEvents) of a form or control.
    Private Shared Function Part(ByVal owner As Object, ByVal name As String) As Object
        ' A WithEvents field compiles to a property over a hidden backing field, so the property
        ' is tried first and a plain field is the fallback; a name matching neither throws a
        ' NullReferenceException.
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, Flags).GetValue(owner)
    End Function

    Private Shared Sub Mouse(ByVal target As Control, ByVal handler As String, ByVal pressed As MouseButtons)
        ' The MethodInfo comes from Control, but Invoke dispatches virtually, so overrides in the
        ' target's class and its MouseDown/MouseUp handlers run; the args describe one click at
        ' (8, 8) with no wheel delta.
        GetType(Control).GetMethod(handler, Flags).Invoke(target, New Object() {New MouseEventArgs(pressed, 1, 8, 8, 0)})
    End Sub

    ''' <summary>
    ''' Down then up, the order a real press delivers; left by default, and right where a test opens
    ''' a button's set-up.
    ''' </summary>
    Private Shared Sub Click(ByVal target As Control, Optional ByVal pressed As MouseButtons = MouseButtons.Left)
        Mouse(target, "OnMouseDown", pressed)
        Mouse(target, "OnMouseUp", pressed)
    End Sub

    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(CStr(Setting("PlayoutConnectionString")))
            con.Open()
            Dim com As New SqlCommand(text, con)
            For i As Integer = 0 To values.Length - 1
                com.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return com.ExecuteScalar()
        End Using
    End Function

    ' One second of silent 8 kHz mono PCM, so the deck can load and time it.
    Private Shared Function SilentWave() As String
        ' The GUID in "N" format adds 32 hex digits with no dashes, so each call makes a new file
        ' name in the temp folder.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "zv" & Guid.NewGuid().ToString("N") & ".wav")
        Using w As New BinaryWriter(File.Create(path))
            ' The RIFF size is 36 + 16000: 4 bytes of "WAVE", a 24-byte fmt chunk (8-byte header +
            ' 16) and the 8-byte data header, plus the samples.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + 16000)
            ' fmt chunk of 16 bytes; format tag 1 is PCM, then 1 channel.
            w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt ")) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1))
            ' 8000 samples per second at 2 bytes each gives the byte rate of 16000 and a block
            ' align of 2; 16 bits per sample.
            w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            ' New Byte(15999) has 16000 zero bytes, because VB takes the upper bound: 8000 silent
            ' samples, which is exactly one second.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(16000) : w.Write(New Byte(15999) {})
        End Using
        Return path
    End Function

    Private Shared Function AddAudio(ByVal path As String, ByVal artist As String, ByVal genre As String) As Integer
        ' Duration 1 and DisplayTime '00:00:01' match the one-second wave written by SilentWave.
        Sql("INSERT INTO Audio (AudioPath, Artist, Title, Duration, PlayStartTime, Intro, Next, Category, Genre, Year, DisplayTime, ReplayGain, AutoStop) VALUES (@p0, @p1, 'Test Title', 1, 0, 0, 1, 'Jingles', @p2, '1999', '00:00:01', 0, 0)", path, artist, genre)
        ' Each path carries a GUID or a random artist, so the lookup meets only the row just
        ' inserted; CInt throws if it found none.
        Return CInt(Sql("SELECT ID FROM Audio WHERE AudioPath LIKE @p0", path))
    End Function

    ' Form1's main form with its audio table and decks joined as Form1_Load joins them.
    Private Shared Function MainForm() As Object
        Dim main As Object = DefaultForm("Form1")
        ' The audio table is loaded first, because the primary key that follows needs its ID
        ' column.
        main.FillAudioTable(False)
        main.audiotable.PrimaryKey = New DataColumn() {main.audiotable.Columns("ID")}
        ' The guard keeps a reused default instance from getting its decks a second time; the
        ' order Player1 to Player4 fixes their order in players, which the first test reads back
        ' as deck 4.
        If main.players.Count = 0 Then
            For Each deck As String In New String() {"Player1", "Player2", "Player3", "Player4"}
                main.players.Add(Part(main, deck))
            Next
        End If
        Return main
    End Function

    ' Each test runs on a thread of its own, as a program's UI thread: the default form instances
    ' (My.Forms) belong to their thread, and the licence check's cancel ends its thread's UI.
    Private Shared Sub OnOwnThread(ByVal body As Action)
        ' The exception is kept so it can be rethrown on the test's own thread, where xUnit
        ' reports it.
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(Sub()
                                           Try
                                               body()
                                           Catch ex As Exception
                                               failure = ex
                                           Finally
                                               ' The thread's forms go with it, as when the program ends: the open ones and
                                               ' the (hidden) default instances.
                                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                   ' Only forms owned by this thread are disposed;
                                                   ' InvokeRequired is True for forms created on
                                                   ' another thread.
                                                   If Not f.InvokeRequired Then f.Dispose()
                                               Next
                                               ' Read on this thread, the Forms fields reach only
                                               ' this thread's default instances; TryCast skips
                                               ' fields that are Nothing or are not forms.
                                               Dim forms As Object = Asm.GetType("ZalteVio.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
                                               For Each field As FieldInfo In forms.GetType().GetFields(Flags)
                                                   Dim f As Form = TryCast(field.GetValue(forms), Form)
                                                   If f IsNot Nothing Then f.Dispose()
                                               Next
                                           End Try
                                       End Sub)
        ' Windows Forms controls and modal dialogs need a single-threaded apartment.
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ' As a background thread it cannot keep the test process alive if it is still stuck after
        ' the timeout.
        ui.IsBackground = True
        Dim ended As Boolean
        RunningZalteVio.Paused(Sub()
                                   ui.Start()
                                   ' Join gives up after 60 seconds and returns False if the
                                   ' thread is still running, for example when a modal dialog was
                                   ' never closed.
                                   ended = ui.Join(TimeSpan.FromSeconds(60))
                               End Sub)
        If Not ended Then Throw New TimeoutException("A dialog did not close.")
        ' ExceptionDispatchInfo rethrows the UI thread's exception with its original stack trace
        ' kept.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    <Fact>
    Public Sub AButtonPageLoadsFromTheDatabaseAndInstantPlaysOnDeck4()
        Dim wave As String = SilentWave()
        Dim id As Integer = AddAudio(wave, "Button Artist", "Pop")
        ' A page number from 1000 to 100999, whose rows the Finally deletes.
        Dim page As Integer = 1000 + New Random().Next(100000)
        ' Position 2 on the page; colours are stored as ARGB integers written as text.
        Sql("INSERT INTO ButtonBoxDetails (MemberOfPage, PositionOnPage, AudioID, ButtonText, IsAnotherPage, BackColour, ForeColour) VALUES (@p0, 2, @p1, 'Station ID', 0, @p2, @p3)", page, id, Color.Red.ToArgb.ToString, Color.White.ToArgb.ToString)
        Try
            OnOwnThread(Sub()
                            Dim main As Object = MainForm()
                            Dim box As ButtonBox = Part(main, "ButtonBox1")
                            box.SetupButtons(3, 5)
                            box.loadbuttons(page)

                            ' The page position is one more than the panel's control index, so
                            ' position 2 is Controls(1) (and position 5 is Controls(4) below).
                            Dim button As GridButtons.GridButton = Part(box, "ButtonPanel").Controls(1)
                            Assert.Equal("Station ID", button.ButtonDisplayText)
                            ' The stored one-second DisplayTime shows as minutes and seconds,
                            ' "00:01".
                            Assert.Equal("00:01", button.ButtonDisplayTime)
                            Assert.Equal(Color.Red.ToArgb, button.ButtonBackColour.ToArgb)

                            ' CButton1 is pressed before the grid button's inner Button1; the
                            ' assertions after it expect deck 4 to be playing this audio and no
                            ' file to be selected.
                            Click(Part(box, "CButton1"))
                            Click(button.Controls("Button1"))

                            Dim deck4 As Object = main.players(4)
                            Assert.Equal("Playing", deck4.playingstate)
                            Assert.Equal(id, deck4.playerinfo(0).AudioID)
                            Assert.Equal("", box.SelectedFile)
                            ' Stops the deck before the thread's forms are disposed.
                            deck4.stopall()
                        End Sub)
        Finally
            Sql("DELETE FROM ButtonBoxDetails WHERE MemberOfPage = @p0", page)
            Sql("DELETE FROM Audio WHERE ID = @p0", id)
            File.Delete(wave)
        End Try
    End Sub

    <Fact>
    Public Sub TheFileListFillsFromTheAudioTableAndFiltersByGenre()
        ' "G" plus 12 hex digits gives a 13-character genre that no other row uses.
        Dim genre As String = "G" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim artist As String = "Artist " & Guid.NewGuid().ToString("N")
        Sql("INSERT INTO Genres (Genre) VALUES (@p0)", genre)
        ' These paths are never opened; the list shows table rows only.
        Dim inGenre As Integer = AddAudio("/tmp/" & artist & "-1.wav", artist, genre)
        Dim other As Integer = AddAudio("/tmp/" & artist & "-2.wav", artist, "Other")
        Try
            OnOwnThread(Sub()
                            Dim host As New Form
                            Dim list As New FileListControl
                            host.Controls.Add(list)
                            list.fillaudio()

                            Dim grid As DataGridView = Part(list, "DataGridAudio")
                            Dim genres As ComboBox = Part(list, "GenreCombo")
                            ' Only rows with this test's artist are counted, so other audio in the
                            ' database does not change the numbers.
                            Dim shown = Function() grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) CStr(r.Cells("Artist").Value) = artist)
                            Assert.Equal(2, shown())
                            genres.SelectedIndex = genres.Items.IndexOf(genre)
                            Assert.Equal(1, shown())
                            ' The genre is unique, so its single row is the first row in the
                            ' filtered grid.
                            Assert.Equal(inGenre.ToString, grid.Rows(0).Cells("ID").Value.ToString)
                            ' Index 0 is expected to remove the filter and bring both rows back.
                            genres.SelectedIndex = 0
                            Assert.Equal(2, shown())
                            host.Dispose()
                        End Sub)
        Finally
            Sql("DELETE FROM Audio WHERE ID = @p0 OR ID = @p1", inGenre, other)
            Sql("DELETE FROM Genres WHERE Genre = @p0", genre)
        End Try
    End Sub

    ' The user picks the collection in the dialog, names the button and presses OK.
    Private Shared Sub ChooseCollection(ByVal config As Form, ByVal collection As Integer)
        Dim combo As ComboBox = Part(config, "CollectionComboBox")
        ' SelectedValue takes the collection's ID, so the combo must be bound with ID as its value
        ' member.
        combo.SelectedValue = collection
        Part(config, "RadButColl").Checked = True
        Part(config, "TextBox1").Text = "Hour jingles"
        Part(config, "OK_Button").PerformClick()
    End Sub

    <Fact>
    Public Sub ButtonConfigSavesACollectionButtonToThePage()
        Dim name As String = "Coll " & Guid.NewGuid().ToString("N")
        ' @p0 is used twice, so the name is also the title.
        Sql("INSERT INTO Collections (Name, Title, NextItemToPlay) VALUES (@p0, @p0, 1)", name)
        Dim collection As Integer = CInt(Sql("SELECT ID FROM Collections WHERE Name LIKE @p0", name))
        Dim page As Integer = 1000 + New Random().Next(100000)
        Try
            OnOwnThread(Sub()
                            Dim box As ButtonBox = Part(MainForm(), "ButtonBox1")
                            box.SetupButtons(3, 5)
                            box.loadbuttons(page)
                            Dim config As Form = DefaultForm("ButtonConfig")
                            AddHandler config.VisibleChanged, Sub(sender, e)
                                                                  ' BeginInvoke defers the choices until ShowDialog's
                                                                  ' modal loop is running; the dialog is then closed
                                                                  ' by OK and the right-click returns.
                                                                  If config.Visible Then config.BeginInvoke(New Action(Sub() ChooseCollection(config, collection)))
                                                              End Sub
                            ' A right press on position 5 (Controls(4)) opens the ButtonConfig
                            ' dialog modally.
                            Click(CType(Part(box, "ButtonPanel").Controls(4), Control).Controls("Button1"), MouseButtons.Right)

                            ' A collection button stores the negated collection ID in AudioID, so
                            ' collection 7 is saved as -7.
                            Assert.Equal(-collection, CInt(Sql("SELECT AudioID FROM ButtonBoxDetails WHERE MemberOfPage = @p0 AND PositionOnPage = 5", page)))
                            Assert.Equal("Hour jingles", CStr(Sql("SELECT ButtonText FROM ButtonBoxDetails WHERE MemberOfPage = @p0 AND PositionOnPage = 5", page)))
                            ' The page is reloaded so the button's state comes from the saved row
                            ' rather than from the dialog.
                            box.loadbuttons(page)
                            Dim button As GridButtons.GridButton = Part(box, "ButtonPanel").Controls(4)
                            Assert.True(button.ButtonIsCollection)
                            Assert.Equal("Hour jingles", button.ButtonDisplayText)
                        End Sub)
        Finally
            Sql("DELETE FROM ButtonBoxDetails WHERE MemberOfPage = @p0", page)
            Sql("DELETE FROM Collections WHERE ID = @p0", collection)
        End Try
    End Sub

    ' With the button set-up open, the user opens Pages..., types a new page's name and presses OK.
    Private Shared Sub AddPage(ByVal config As Form, ByVal pages As Form, ByVal name As String, ByVal listed As List(Of String))
        AddHandler pages.VisibleChanged, Sub(sender, e)
                                             ' The pages dialog opens modally inside the set-up
                                             ' dialog, so its input too is queued until that
                                             ' nested loop runs.
                                             If pages.Visible Then pages.BeginInvoke(New Action(Sub()
                                                                                                    Part(pages, "TxtNewBox").Text = name
                                                                                                    Part(pages, "OK_Button").PerformClick()
                                                                                                End Sub))
                                         End Sub
        ' This returns only after the pages dialog has closed, so the combo below already holds
        ' the new page.
        Part(config, "NewPageButton").PerformClick()
        Dim combo As ComboBox = Part(config, "buttoncombobox")
        listed.AddRange(combo.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("ButtonBoxName"))))
        ' Cancel closes the set-up dialog, which lets the ShowDialog in the test return.
        Part(config, "Cancel_Button").PerformClick()
    End Sub

    <Fact>
    Public Sub ButtonConfigsPagesDialogAddsTheNamedPage()
        Dim name As String = "Page " & Guid.NewGuid().ToString("N")
        Dim listed As New List(Of String)
        Try
            OnOwnThread(Sub()
                            Dim config As Form = DefaultForm("ButtonConfig")
                            Dim pages As Form = DefaultForm("ButtonMakeNewPage")
                            AddHandler config.VisibleChanged, Sub(sender, e)
                                                                  If config.Visible Then config.BeginInvoke(New Action(Sub() AddPage(config, pages, name, listed)))
                                                              End Sub
                            ' GetField and GetMethod without flags find only Public instance
                            ' members, which BigButton and PopulatePageList are.
                            config.GetType().GetField("BigButton").SetValue(config, False)
                            config.GetType().GetMethod("PopulatePageList").Invoke(config, Nothing)
                            config.ShowDialog()
                        End Sub)
            Assert.Contains(name, listed)
            ' Sql returns Nothing when no row matches, so NotNull shows that the page row exists.
            Assert.NotNull(Sql("SELECT ButtonBoxPageNumber FROM ButtonBoxNames WHERE ButtonBoxName LIKE @p0", name))
        Finally
            Sql("DELETE FROM ButtonBoxNames WHERE ButtonBoxName LIKE @p0", name)
        End Try
    End Sub

    <Fact>
    Public Sub CancellingTheFreeLicenceDialogClosesTheProgramAndRegistersNoName()
        ' The current licence name is kept so the Finally can restore it after the test empties
        ' it.
        Dim before As Object = Setting("LicenseName")
        ' With an empty name, checklicensecode is expected to open the free-licence dialog that
        ' the handler below cancels.
        SetSetting("LicenseName", "")
        Dim closing As Boolean
        Dim registered As String = Nothing
        Try
            OnOwnThread(Sub()
                            Dim main As New Form1
                            Dim dialog As Form = DefaultForm("LicenseFree")
                            AddHandler dialog.VisibleChanged, Sub(s, e)
                                                                  If dialog.Visible Then dialog.BeginInvoke(New Action(Sub() Part(dialog, "Cancel_Button").PerformClick()))
                                                              End Sub
                            ' checklicensecode runs synchronously and returns once the cancelled
                            ' dialog has closed.
                            GetType(Form1).GetMethod("checklicensecode", Flags).Invoke(main, Nothing)
                            closing = CBool(GetType(Form1).GetField("systemclosing", Flags).GetValue(main))
                            registered = CType(Part(main, "Txt_Registeredto"), Control).Text
                        End Sub)

            Assert.True(closing)
            Assert.Equal("", CStr(Setting("LicenseName")))
            ' With no name registered, the label keeps only its fixed prefix, "Free version : ".
            Assert.Equal("Free version : ", registered)
        Finally
            SetSetting("LicenseName", before)
        End Try
    End Sub
End Class
