Option Strict Off
Option Explicit On

Partial Public Class playoutDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AudioDataTable
        Inherits Global.System.Data.TypedTableBase(Of AudioRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AudioRowDeleted As AudioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAudioRow(ByVal row As AudioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAudioRow( _
                    ByVal AudioPath As String,  _
                    ByVal Artist As String,  _
                    ByVal Title As String,  _
                    ByVal Duration As Decimal,  _
                    ByVal PlayStartTime As Decimal,  _
                    ByVal Intro As Decimal,  _
                    ByVal _Next As Decimal,  _
                    ByVal DateAdded As Date,  _
                    ByVal DateLastModified As Date,  _
                    ByVal DateLastPlayed As Date,  _
                    ByVal Genre As String,  _
                    ByVal Sex As String,  _
                    ByVal PRSInfo As String,  _
                    ByVal Category As String,  _
                    ByVal TriggerEvent As String,  _
                    ByVal EventTime As Decimal,  _
                    ByVal AutoStop As Integer,  _
                    ByVal XML As String,  _
                    ByVal Genre2 As String,  _
                    ByVal Genre3 As String,  _
                    ByVal Year As String,  _
                    ByVal Album As String,  _
                    ByVal Notes As String,  _
                    ByVal GenreOrder As Integer,  _
                    ByVal CategoryOrder As Integer,  _
                    ByVal LastScheduledNextTo As Integer,  _
                    ByVal DisplayTime As String,  _
                    ByVal DateValidFrom As Date,  _
                    ByVal DateValidTo As Date,  _
                    ByVal Dayparting As String,  _
                    ByVal DateLastScheduled As Date,  _
                    ByVal DisabledInAuto As Integer,  _
                    ByVal Misc As String,  _
                    ByVal EndType As String,  _
                    ByVal Tempo As String,  _
                    ByVal Mood As String,  _
                    ByVal Theme As String,  _
                    ByVal ChartPosition As String,  _
                    ByVal MusicBrainzID As String,  _
                    ByVal IntroSweeper As String,  _
                    ByVal ISRC As String,  _
                    ByVal ReplayGain As Integer,  _
                    ByVal EndTime As Decimal,  _
                    ByVal TotalPlays As Integer,  _
                    ByVal SocialMessage As String,  _
                    ByVal URL As String) As AudioRow
            Dim rowAudioRow As AudioRow = CType(Me.NewRow,AudioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AudioPath, Artist, Title, Duration, PlayStartTime, Intro, _Next, DateAdded, DateLastModified, DateLastPlayed, Genre, Sex, PRSInfo, Category, TriggerEvent, EventTime, AutoStop, XML, Genre2, Genre3, Year, Album, Notes, GenreOrder, CategoryOrder, LastScheduledNextTo, DisplayTime, DateValidFrom, DateValidTo, Dayparting, DateLastScheduled, DisabledInAuto, Misc, EndType, Tempo, Mood, Theme, ChartPosition, MusicBrainzID, IntroSweeper, ISRC, ReplayGain, EndTime, TotalPlays, SocialMessage, URL}
            rowAudioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAudioRow)
            Return rowAudioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As AudioRow
            Return CType(Me.Rows.Find(New Object() {ID}),AudioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AudioDataTable = CType(MyBase.Clone,AudioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AudioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnAudioPath = MyBase.Columns("AudioPath")
            Me.columnArtist = MyBase.Columns("Artist")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnDuration = MyBase.Columns("Duration")
            Me.columnPlayStartTime = MyBase.Columns("PlayStartTime")
            Me.columnIntro = MyBase.Columns("Intro")
            Me.columnNext = MyBase.Columns("Next")
            Me.columnDateAdded = MyBase.Columns("DateAdded")
            Me.columnDateLastModified = MyBase.Columns("DateLastModified")
            Me.columnDateLastPlayed = MyBase.Columns("DateLastPlayed")
            Me.columnGenre = MyBase.Columns("Genre")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnPRSInfo = MyBase.Columns("PRSInfo")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnTriggerEvent = MyBase.Columns("TriggerEvent")
            Me.columnEventTime = MyBase.Columns("EventTime")
            Me.columnAutoStop = MyBase.Columns("AutoStop")
            Me.columnXML = MyBase.Columns("XML")
            Me.columnGenre2 = MyBase.Columns("Genre2")
            Me.columnGenre3 = MyBase.Columns("Genre3")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnAlbum = MyBase.Columns("Album")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnGenreOrder = MyBase.Columns("GenreOrder")
            Me.columnCategoryOrder = MyBase.Columns("CategoryOrder")
            Me.columnLastScheduledNextTo = MyBase.Columns("LastScheduledNextTo")
            Me.columnDisplayTime = MyBase.Columns("DisplayTime")
            Me.columnDateValidFrom = MyBase.Columns("DateValidFrom")
            Me.columnDateValidTo = MyBase.Columns("DateValidTo")
            Me.columnDayparting = MyBase.Columns("Dayparting")
            Me.columnDateLastScheduled = MyBase.Columns("DateLastScheduled")
            Me.columnDisabledInAuto = MyBase.Columns("DisabledInAuto")
            Me.columnMisc = MyBase.Columns("Misc")
            Me.columnEndType = MyBase.Columns("EndType")
            Me.columnTempo = MyBase.Columns("Tempo")
            Me.columnMood = MyBase.Columns("Mood")
            Me.columnTheme = MyBase.Columns("Theme")
            Me.columnChartPosition = MyBase.Columns("ChartPosition")
            Me.columnMusicBrainzID = MyBase.Columns("MusicBrainzID")
            Me.columnIntroSweeper = MyBase.Columns("IntroSweeper")
            Me.columnISRC = MyBase.Columns("ISRC")
            Me.columnReplayGain = MyBase.Columns("ReplayGain")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnTotalPlays = MyBase.Columns("TotalPlays")
            Me.columnSocialMessage = MyBase.Columns("SocialMessage")
            Me.columnURL = MyBase.Columns("URL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnAudioPath = New Global.System.Data.DataColumn("AudioPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAudioPath)
            Me.columnArtist = New Global.System.Data.DataColumn("Artist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtist)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnPlayStartTime = New Global.System.Data.DataColumn("PlayStartTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlayStartTime)
            Me.columnIntro = New Global.System.Data.DataColumn("Intro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntro)
            Me.columnNext = New Global.System.Data.DataColumn("Next", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNext.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NextColumn")
            Me.columnNext.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNext")
            Me.columnNext.ExtendedProperties.Add("Generator_UserColumnName", "Next")
            MyBase.Columns.Add(Me.columnNext)
            Me.columnDateAdded = New Global.System.Data.DataColumn("DateAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAdded)
            Me.columnDateLastModified = New Global.System.Data.DataColumn("DateLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateLastModified)
            Me.columnDateLastPlayed = New Global.System.Data.DataColumn("DateLastPlayed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateLastPlayed)
            Me.columnGenre = New Global.System.Data.DataColumn("Genre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenre)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnPRSInfo = New Global.System.Data.DataColumn("PRSInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSInfo)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnTriggerEvent = New Global.System.Data.DataColumn("TriggerEvent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTriggerEvent)
            Me.columnEventTime = New Global.System.Data.DataColumn("EventTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventTime)
            Me.columnAutoStop = New Global.System.Data.DataColumn("AutoStop", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoStop)
            Me.columnXML = New Global.System.Data.DataColumn("XML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXML)
            Me.columnGenre2 = New Global.System.Data.DataColumn("Genre2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenre2)
            Me.columnGenre3 = New Global.System.Data.DataColumn("Genre3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenre3)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnAlbum = New Global.System.Data.DataColumn("Album", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbum)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnGenreOrder = New Global.System.Data.DataColumn("GenreOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenreOrder)
            Me.columnCategoryOrder = New Global.System.Data.DataColumn("CategoryOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryOrder)
            Me.columnLastScheduledNextTo = New Global.System.Data.DataColumn("LastScheduledNextTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastScheduledNextTo)
            Me.columnDisplayTime = New Global.System.Data.DataColumn("DisplayTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayTime)
            Me.columnDateValidFrom = New Global.System.Data.DataColumn("DateValidFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValidFrom)
            Me.columnDateValidTo = New Global.System.Data.DataColumn("DateValidTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateValidTo)
            Me.columnDayparting = New Global.System.Data.DataColumn("Dayparting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayparting)
            Me.columnDateLastScheduled = New Global.System.Data.DataColumn("DateLastScheduled", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateLastScheduled)
            Me.columnDisabledInAuto = New Global.System.Data.DataColumn("DisabledInAuto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisabledInAuto)
            Me.columnMisc = New Global.System.Data.DataColumn("Misc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisc)
            Me.columnEndType = New Global.System.Data.DataColumn("EndType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndType)
            Me.columnTempo = New Global.System.Data.DataColumn("Tempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempo)
            Me.columnMood = New Global.System.Data.DataColumn("Mood", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMood)
            Me.columnTheme = New Global.System.Data.DataColumn("Theme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheme)
            Me.columnChartPosition = New Global.System.Data.DataColumn("ChartPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChartPosition)
            Me.columnMusicBrainzID = New Global.System.Data.DataColumn("MusicBrainzID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMusicBrainzID)
            Me.columnIntroSweeper = New Global.System.Data.DataColumn("IntroSweeper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntroSweeper)
            Me.columnISRC = New Global.System.Data.DataColumn("ISRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRC)
            Me.columnReplayGain = New Global.System.Data.DataColumn("ReplayGain", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReplayGain)
            Me.columnEndTime = New Global.System.Data.DataColumn("EndTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndTime)
            Me.columnTotalPlays = New Global.System.Data.DataColumn("TotalPlays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPlays)
            Me.columnSocialMessage = New Global.System.Data.DataColumn("SocialMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialMessage)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnAudioPath.AllowDBNull = false
            Me.columnAudioPath.MaxLength = 1073741823
            Me.columnArtist.AllowDBNull = false
            Me.columnArtist.MaxLength = 2147483647
            Me.columnTitle.AllowDBNull = false
            Me.columnTitle.MaxLength = 2147483647
            Me.columnGenre.MaxLength = 50
            Me.columnSex.MaxLength = 1073741823
            Me.columnPRSInfo.MaxLength = 1073741823
            Me.columnCategory.MaxLength = 1073741823
            Me.columnTriggerEvent.MaxLength = 1073741823
            Me.columnXML.MaxLength = 2147483647
            Me.columnGenre2.MaxLength = 1073741823
            Me.columnGenre3.MaxLength = 1073741823
            Me.columnYear.MaxLength = 2147483647
            Me.columnAlbum.MaxLength = 1073741823
            Me.columnNotes.MaxLength = 1073741823
            Me.columnDisplayTime.MaxLength = 10
            Me.columnDayparting.MaxLength = 1073741823
            Me.columnMisc.MaxLength = 2147483647
            Me.columnEndType.MaxLength = 2147483647
            Me.columnTempo.MaxLength = 2147483647
            Me.columnMood.MaxLength = 2147483647
            Me.columnTheme.MaxLength = 2147483647
            Me.columnChartPosition.MaxLength = 2147483647
            Me.columnMusicBrainzID.MaxLength = 2147483647
            Me.columnIntroSweeper.MaxLength = 2147483647
            Me.columnISRC.MaxLength = 2147483647
            Me.columnSocialMessage.MaxLength = 2147483647
            Me.columnURL.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAudioRow() As AudioRow
            Return CType(Me.NewRow,AudioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AudioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AudioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AudioRowChangedEvent) Is Nothing) Then
                RaiseEvent AudioRowChanged(Me, New AudioRowChangeEvent(CType(e.Row,AudioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AudioRowChangingEvent) Is Nothing) Then
                RaiseEvent AudioRowChanging(Me, New AudioRowChangeEvent(CType(e.Row,AudioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AudioRowDeletedEvent) Is Nothing) Then
                RaiseEvent AudioRowDeleted(Me, New AudioRowChangeEvent(CType(e.Row,AudioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AudioRowDeletingEvent) Is Nothing) Then
                RaiseEvent AudioRowDeleting(Me, New AudioRowChangeEvent(CType(e.Row,AudioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAudioRow(ByVal row As AudioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As playoutDataSet = New playoutDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AudioDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ButtonBoxDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ButtonBoxDetailsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMemberOfPage As Global.System.Data.DataColumn
        
        Private columnPositionOnPage As Global.System.Data.DataColumn
        
        Private columnAudioID As Global.System.Data.DataColumn
        
        Private columnButtonText As Global.System.Data.DataColumn
        
        Private columnIsAnotherPage As Global.System.Data.DataColumn
        
        Private columnBackColour As Global.System.Data.DataColumn
        
        Private columnForeColour As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ButtonBoxDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberOfPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberOfPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PositionOnPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPositionOnPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AudioIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudioID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ButtonTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnButtonText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsAnotherPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsAnotherPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BackColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
