<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BigButtonBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DesignerRectTracker1 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BigButtonBox))
        Dim DesignerRectTracker2 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker3 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker4 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Me.GridButton1 = New GridButtons.GridButton
        Me.GridButton2 = New GridButtons.GridButton
        Me.GridButton3 = New GridButtons.GridButton
        Me.GridButton4 = New GridButtons.GridButton
        Me.GridButton5 = New GridButtons.GridButton
        Me.GridButton6 = New GridButtons.GridButton
        Me.GridButton7 = New GridButtons.GridButton
        Me.GridButton8 = New GridButtons.GridButton
        Me.GridButton9 = New GridButtons.GridButton
        Me.GridButton10 = New GridButtons.GridButton
        Me.GridButton11 = New GridButtons.GridButton
        Me.GridButton12 = New GridButtons.GridButton
        Me.GridButton13 = New GridButtons.GridButton
        Me.GridButton14 = New GridButtons.GridButton
        Me.GridButton15 = New GridButtons.GridButton
        Me.GridButton16 = New GridButtons.GridButton
        Me.GridButton17 = New GridButtons.GridButton
        Me.GridButton18 = New GridButtons.GridButton
        Me.GridButton19 = New GridButtons.GridButton
        Me.GridButton20 = New GridButtons.GridButton
        Me.GridButton21 = New GridButtons.GridButton
        Me.GridButton22 = New GridButtons.GridButton
        Me.GridButton23 = New GridButtons.GridButton
        Me.GridButton24 = New GridButtons.GridButton
        Me.GridButton25 = New GridButtons.GridButton
        Me.GridButton26 = New GridButtons.GridButton
        Me.GridButton27 = New GridButtons.GridButton
        Me.GridButton28 = New GridButtons.GridButton
        Me.GridButton29 = New GridButtons.GridButton
        Me.GridButton30 = New GridButtons.GridButton
        Me.GridButton31 = New GridButtons.GridButton
        Me.GridButton32 = New GridButtons.GridButton
        Me.GridButton33 = New GridButtons.GridButton
        Me.GridButton34 = New GridButtons.GridButton
        Me.GridButton35 = New GridButtons.GridButton
        Me.GridButton36 = New GridButtons.GridButton
        Me.GridButton37 = New GridButtons.GridButton
        Me.GridButton38 = New GridButtons.GridButton
        Me.GridButton39 = New GridButtons.GridButton
        Me.GridButton40 = New GridButtons.GridButton
        Me.GridButton41 = New GridButtons.GridButton
        Me.GridButton42 = New GridButtons.GridButton
        Me.GridButton43 = New GridButtons.GridButton
        Me.GridButton44 = New GridButtons.GridButton
        Me.GridButton45 = New GridButtons.GridButton
        Me.GridButton46 = New GridButtons.GridButton
        Me.GridButton47 = New GridButtons.GridButton
        Me.GridButton48 = New GridButtons.GridButton
        Me.GridButton49 = New GridButtons.GridButton
        Me.CButton2 = New CButtonLib.CButton
        Me.CButton1 = New CButtonLib.CButton
        Me.SuspendLayout()
        '
        'GridButton1
        '
        Me.GridButton1.BackColor = System.Drawing.Color.Transparent
        Me.GridButton1.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton1.ButtonDisplayText = "CButton1"
        Me.GridButton1.ButtonDisplayTime = ""
        Me.GridButton1.ButtonFilePath = 0
        Me.GridButton1.ButtonFilePathText = Nothing
        Me.GridButton1.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton1.ButtonIsAnotherPage = False
        Me.GridButton1.ButtonIsCollection = False
        Me.GridButton1.ButtonIsEvent = False
        Me.GridButton1.ButtonTimeDisplay = True
        Me.GridButton1.Location = New System.Drawing.Point(2, 46)
        Me.GridButton1.Name = "GridButton1"
        Me.GridButton1.Size = New System.Drawing.Size(120, 91)
        Me.GridButton1.TabIndex = 0
        '
        'GridButton2
        '
        Me.GridButton2.BackColor = System.Drawing.Color.Transparent
        Me.GridButton2.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton2.ButtonDisplayText = "CButton1"
        Me.GridButton2.ButtonDisplayTime = ""
        Me.GridButton2.ButtonFilePath = 0
        Me.GridButton2.ButtonFilePathText = Nothing
        Me.GridButton2.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton2.ButtonIsAnotherPage = False
        Me.GridButton2.ButtonIsCollection = False
        Me.GridButton2.ButtonIsEvent = False
        Me.GridButton2.ButtonTimeDisplay = True
        Me.GridButton2.Location = New System.Drawing.Point(128, 46)
        Me.GridButton2.Name = "GridButton2"
        Me.GridButton2.Size = New System.Drawing.Size(120, 91)
        Me.GridButton2.TabIndex = 1
        '
        'GridButton3
        '
        Me.GridButton3.BackColor = System.Drawing.Color.Transparent
        Me.GridButton3.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton3.ButtonDisplayText = "CButton1"
        Me.GridButton3.ButtonDisplayTime = ""
        Me.GridButton3.ButtonFilePath = 0
        Me.GridButton3.ButtonFilePathText = Nothing
        Me.GridButton3.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton3.ButtonIsAnotherPage = False
        Me.GridButton3.ButtonIsCollection = False
        Me.GridButton3.ButtonIsEvent = False
        Me.GridButton3.ButtonTimeDisplay = True
        Me.GridButton3.Location = New System.Drawing.Point(254, 46)
        Me.GridButton3.Name = "GridButton3"
        Me.GridButton3.Size = New System.Drawing.Size(120, 91)
        Me.GridButton3.TabIndex = 2
        '
        'GridButton4
        '
        Me.GridButton4.BackColor = System.Drawing.Color.Transparent
        Me.GridButton4.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton4.ButtonDisplayText = "CButton1"
        Me.GridButton4.ButtonDisplayTime = ""
        Me.GridButton4.ButtonFilePath = 0
        Me.GridButton4.ButtonFilePathText = Nothing
        Me.GridButton4.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton4.ButtonIsAnotherPage = False
        Me.GridButton4.ButtonIsCollection = False
        Me.GridButton4.ButtonIsEvent = False
        Me.GridButton4.ButtonTimeDisplay = True
        Me.GridButton4.Location = New System.Drawing.Point(380, 46)
        Me.GridButton4.Name = "GridButton4"
        Me.GridButton4.Size = New System.Drawing.Size(120, 91)
        Me.GridButton4.TabIndex = 3
        '
        'GridButton5
        '
        Me.GridButton5.BackColor = System.Drawing.Color.Transparent
        Me.GridButton5.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton5.ButtonDisplayText = "CButton1"
        Me.GridButton5.ButtonDisplayTime = ""
        Me.GridButton5.ButtonFilePath = 0
        Me.GridButton5.ButtonFilePathText = Nothing
        Me.GridButton5.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton5.ButtonIsAnotherPage = False
        Me.GridButton5.ButtonIsCollection = False
        Me.GridButton5.ButtonIsEvent = False
        Me.GridButton5.ButtonTimeDisplay = True
        Me.GridButton5.Location = New System.Drawing.Point(506, 46)
        Me.GridButton5.Name = "GridButton5"
        Me.GridButton5.Size = New System.Drawing.Size(120, 91)
        Me.GridButton5.TabIndex = 4
        '
        'GridButton6
        '
        Me.GridButton6.BackColor = System.Drawing.Color.Transparent
        Me.GridButton6.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton6.ButtonDisplayText = "CButton1"
        Me.GridButton6.ButtonDisplayTime = ""
        Me.GridButton6.ButtonFilePath = 0
        Me.GridButton6.ButtonFilePathText = Nothing
        Me.GridButton6.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton6.ButtonIsAnotherPage = False
        Me.GridButton6.ButtonIsCollection = False
        Me.GridButton6.ButtonIsEvent = False
        Me.GridButton6.ButtonTimeDisplay = True
        Me.GridButton6.Location = New System.Drawing.Point(632, 46)
        Me.GridButton6.Name = "GridButton6"
        Me.GridButton6.Size = New System.Drawing.Size(120, 91)
        Me.GridButton6.TabIndex = 5
        '
        'GridButton7
        '
        Me.GridButton7.BackColor = System.Drawing.Color.Transparent
        Me.GridButton7.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton7.ButtonDisplayText = "CButton1"
        Me.GridButton7.ButtonDisplayTime = ""
        Me.GridButton7.ButtonFilePath = 0
        Me.GridButton7.ButtonFilePathText = Nothing
        Me.GridButton7.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton7.ButtonIsAnotherPage = False
        Me.GridButton7.ButtonIsCollection = False
        Me.GridButton7.ButtonIsEvent = False
        Me.GridButton7.ButtonTimeDisplay = True
        Me.GridButton7.Location = New System.Drawing.Point(758, 46)
        Me.GridButton7.Name = "GridButton7"
        Me.GridButton7.Size = New System.Drawing.Size(120, 91)
        Me.GridButton7.TabIndex = 6
        '
        'GridButton8
        '
        Me.GridButton8.BackColor = System.Drawing.Color.Transparent
        Me.GridButton8.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton8.ButtonDisplayText = "CButton1"
        Me.GridButton8.ButtonDisplayTime = ""
        Me.GridButton8.ButtonFilePath = 0
        Me.GridButton8.ButtonFilePathText = Nothing
        Me.GridButton8.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton8.ButtonIsAnotherPage = False
        Me.GridButton8.ButtonIsCollection = False
        Me.GridButton8.ButtonIsEvent = False
        Me.GridButton8.ButtonTimeDisplay = True
        Me.GridButton8.Location = New System.Drawing.Point(2, 143)
        Me.GridButton8.Name = "GridButton8"
        Me.GridButton8.Size = New System.Drawing.Size(120, 91)
        Me.GridButton8.TabIndex = 7
        '
        'GridButton9
        '
        Me.GridButton9.BackColor = System.Drawing.Color.Transparent
        Me.GridButton9.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton9.ButtonDisplayText = "CButton1"
        Me.GridButton9.ButtonDisplayTime = ""
        Me.GridButton9.ButtonFilePath = 0
        Me.GridButton9.ButtonFilePathText = Nothing
        Me.GridButton9.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton9.ButtonIsAnotherPage = False
        Me.GridButton9.ButtonIsCollection = False
        Me.GridButton9.ButtonIsEvent = False
        Me.GridButton9.ButtonTimeDisplay = True
        Me.GridButton9.Location = New System.Drawing.Point(128, 143)
        Me.GridButton9.Name = "GridButton9"
        Me.GridButton9.Size = New System.Drawing.Size(120, 91)
        Me.GridButton9.TabIndex = 8
        '
        'GridButton10
        '
        Me.GridButton10.BackColor = System.Drawing.Color.Transparent
        Me.GridButton10.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton10.ButtonDisplayText = "CButton1"
        Me.GridButton10.ButtonDisplayTime = ""
        Me.GridButton10.ButtonFilePath = 0
        Me.GridButton10.ButtonFilePathText = Nothing
        Me.GridButton10.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton10.ButtonIsAnotherPage = False
        Me.GridButton10.ButtonIsCollection = False
        Me.GridButton10.ButtonIsEvent = False
        Me.GridButton10.ButtonTimeDisplay = True
        Me.GridButton10.Location = New System.Drawing.Point(254, 143)
        Me.GridButton10.Name = "GridButton10"
        Me.GridButton10.Size = New System.Drawing.Size(120, 91)
        Me.GridButton10.TabIndex = 9
        '
        'GridButton11
        '
        Me.GridButton11.BackColor = System.Drawing.Color.Transparent
        Me.GridButton11.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton11.ButtonDisplayText = "CButton1"
        Me.GridButton11.ButtonDisplayTime = ""
        Me.GridButton11.ButtonFilePath = 0
        Me.GridButton11.ButtonFilePathText = Nothing
        Me.GridButton11.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton11.ButtonIsAnotherPage = False
        Me.GridButton11.ButtonIsCollection = False
        Me.GridButton11.ButtonIsEvent = False
        Me.GridButton11.ButtonTimeDisplay = True
        Me.GridButton11.Location = New System.Drawing.Point(380, 143)
        Me.GridButton11.Name = "GridButton11"
        Me.GridButton11.Size = New System.Drawing.Size(120, 91)
        Me.GridButton11.TabIndex = 10
        '
        'GridButton12
        '
        Me.GridButton12.BackColor = System.Drawing.Color.Transparent
        Me.GridButton12.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton12.ButtonDisplayText = "CButton1"
        Me.GridButton12.ButtonDisplayTime = ""
        Me.GridButton12.ButtonFilePath = 0
        Me.GridButton12.ButtonFilePathText = Nothing
        Me.GridButton12.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton12.ButtonIsAnotherPage = False
        Me.GridButton12.ButtonIsCollection = False
        Me.GridButton12.ButtonIsEvent = False
        Me.GridButton12.ButtonTimeDisplay = True
        Me.GridButton12.Location = New System.Drawing.Point(506, 143)
        Me.GridButton12.Name = "GridButton12"
        Me.GridButton12.Size = New System.Drawing.Size(120, 91)
        Me.GridButton12.TabIndex = 11
        '
        'GridButton13
        '
        Me.GridButton13.BackColor = System.Drawing.Color.Transparent
        Me.GridButton13.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton13.ButtonDisplayText = "CButton1"
        Me.GridButton13.ButtonDisplayTime = ""
        Me.GridButton13.ButtonFilePath = 0
        Me.GridButton13.ButtonFilePathText = Nothing
        Me.GridButton13.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton13.ButtonIsAnotherPage = False
        Me.GridButton13.ButtonIsCollection = False
        Me.GridButton13.ButtonIsEvent = False
        Me.GridButton13.ButtonTimeDisplay = True
        Me.GridButton13.Location = New System.Drawing.Point(632, 143)
        Me.GridButton13.Name = "GridButton13"
        Me.GridButton13.Size = New System.Drawing.Size(120, 91)
        Me.GridButton13.TabIndex = 12
        '
        'GridButton14
        '
        Me.GridButton14.BackColor = System.Drawing.Color.Transparent
        Me.GridButton14.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton14.ButtonDisplayText = "CButton1"
        Me.GridButton14.ButtonDisplayTime = ""
        Me.GridButton14.ButtonFilePath = 0
        Me.GridButton14.ButtonFilePathText = Nothing
        Me.GridButton14.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton14.ButtonIsAnotherPage = False
        Me.GridButton14.ButtonIsCollection = False
        Me.GridButton14.ButtonIsEvent = False
        Me.GridButton14.ButtonTimeDisplay = True
        Me.GridButton14.Location = New System.Drawing.Point(758, 143)
        Me.GridButton14.Name = "GridButton14"
        Me.GridButton14.Size = New System.Drawing.Size(120, 91)
        Me.GridButton14.TabIndex = 13
        '
        'GridButton15
        '
        Me.GridButton15.BackColor = System.Drawing.Color.Transparent
        Me.GridButton15.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton15.ButtonDisplayText = "CButton1"
        Me.GridButton15.ButtonDisplayTime = ""
        Me.GridButton15.ButtonFilePath = 0
        Me.GridButton15.ButtonFilePathText = Nothing
        Me.GridButton15.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton15.ButtonIsAnotherPage = False
        Me.GridButton15.ButtonIsCollection = False
        Me.GridButton15.ButtonIsEvent = False
        Me.GridButton15.ButtonTimeDisplay = True
        Me.GridButton15.Location = New System.Drawing.Point(2, 240)
        Me.GridButton15.Name = "GridButton15"
        Me.GridButton15.Size = New System.Drawing.Size(120, 91)
        Me.GridButton15.TabIndex = 14
        '
        'GridButton16
        '
        Me.GridButton16.BackColor = System.Drawing.Color.Transparent
        Me.GridButton16.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton16.ButtonDisplayText = "CButton1"
        Me.GridButton16.ButtonDisplayTime = ""
        Me.GridButton16.ButtonFilePath = 0
        Me.GridButton16.ButtonFilePathText = Nothing
        Me.GridButton16.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton16.ButtonIsAnotherPage = False
        Me.GridButton16.ButtonIsCollection = False
        Me.GridButton16.ButtonIsEvent = False
        Me.GridButton16.ButtonTimeDisplay = True
        Me.GridButton16.Location = New System.Drawing.Point(128, 240)
        Me.GridButton16.Name = "GridButton16"
        Me.GridButton16.Size = New System.Drawing.Size(120, 91)
        Me.GridButton16.TabIndex = 15
        '
        'GridButton17
        '
        Me.GridButton17.BackColor = System.Drawing.Color.Transparent
        Me.GridButton17.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton17.ButtonDisplayText = "CButton1"
        Me.GridButton17.ButtonDisplayTime = ""
        Me.GridButton17.ButtonFilePath = 0
        Me.GridButton17.ButtonFilePathText = Nothing
        Me.GridButton17.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton17.ButtonIsAnotherPage = False
        Me.GridButton17.ButtonIsCollection = False
        Me.GridButton17.ButtonIsEvent = False
        Me.GridButton17.ButtonTimeDisplay = True
        Me.GridButton17.Location = New System.Drawing.Point(254, 240)
        Me.GridButton17.Name = "GridButton17"
        Me.GridButton17.Size = New System.Drawing.Size(120, 91)
        Me.GridButton17.TabIndex = 16
        '
        'GridButton18
        '
        Me.GridButton18.BackColor = System.Drawing.Color.Transparent
        Me.GridButton18.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton18.ButtonDisplayText = "CButton1"
        Me.GridButton18.ButtonDisplayTime = ""
        Me.GridButton18.ButtonFilePath = 0
        Me.GridButton18.ButtonFilePathText = Nothing
        Me.GridButton18.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton18.ButtonIsAnotherPage = False
        Me.GridButton18.ButtonIsCollection = False
        Me.GridButton18.ButtonIsEvent = False
        Me.GridButton18.ButtonTimeDisplay = True
        Me.GridButton18.Location = New System.Drawing.Point(380, 240)
        Me.GridButton18.Name = "GridButton18"
        Me.GridButton18.Size = New System.Drawing.Size(120, 91)
        Me.GridButton18.TabIndex = 17
        '
        'GridButton19
        '
        Me.GridButton19.BackColor = System.Drawing.Color.Transparent
        Me.GridButton19.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton19.ButtonDisplayText = "CButton1"
        Me.GridButton19.ButtonDisplayTime = ""
        Me.GridButton19.ButtonFilePath = 0
        Me.GridButton19.ButtonFilePathText = Nothing
        Me.GridButton19.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton19.ButtonIsAnotherPage = False
        Me.GridButton19.ButtonIsCollection = False
        Me.GridButton19.ButtonIsEvent = False
        Me.GridButton19.ButtonTimeDisplay = True
        Me.GridButton19.Location = New System.Drawing.Point(506, 240)
        Me.GridButton19.Name = "GridButton19"
        Me.GridButton19.Size = New System.Drawing.Size(120, 91)
        Me.GridButton19.TabIndex = 18
        '
        'GridButton20
        '
        Me.GridButton20.BackColor = System.Drawing.Color.Transparent
        Me.GridButton20.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton20.ButtonDisplayText = "CButton1"
        Me.GridButton20.ButtonDisplayTime = ""
        Me.GridButton20.ButtonFilePath = 0
        Me.GridButton20.ButtonFilePathText = Nothing
        Me.GridButton20.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton20.ButtonIsAnotherPage = False
        Me.GridButton20.ButtonIsCollection = False
        Me.GridButton20.ButtonIsEvent = False
        Me.GridButton20.ButtonTimeDisplay = True
        Me.GridButton20.Location = New System.Drawing.Point(632, 240)
        Me.GridButton20.Name = "GridButton20"
        Me.GridButton20.Size = New System.Drawing.Size(120, 91)
        Me.GridButton20.TabIndex = 19
        '
        'GridButton21
        '
        Me.GridButton21.BackColor = System.Drawing.Color.Transparent
        Me.GridButton21.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton21.ButtonDisplayText = "CButton1"
        Me.GridButton21.ButtonDisplayTime = ""
        Me.GridButton21.ButtonFilePath = 0
        Me.GridButton21.ButtonFilePathText = Nothing
        Me.GridButton21.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton21.ButtonIsAnotherPage = False
        Me.GridButton21.ButtonIsCollection = False
        Me.GridButton21.ButtonIsEvent = False
        Me.GridButton21.ButtonTimeDisplay = True
        Me.GridButton21.Location = New System.Drawing.Point(758, 240)
        Me.GridButton21.Name = "GridButton21"
        Me.GridButton21.Size = New System.Drawing.Size(120, 91)
        Me.GridButton21.TabIndex = 20
        '
        'GridButton22
        '
        Me.GridButton22.BackColor = System.Drawing.Color.Transparent
        Me.GridButton22.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton22.ButtonDisplayText = "CButton1"
        Me.GridButton22.ButtonDisplayTime = ""
        Me.GridButton22.ButtonFilePath = 0
        Me.GridButton22.ButtonFilePathText = Nothing
        Me.GridButton22.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton22.ButtonIsAnotherPage = False
        Me.GridButton22.ButtonIsCollection = False
        Me.GridButton22.ButtonIsEvent = False
        Me.GridButton22.ButtonTimeDisplay = True
        Me.GridButton22.Location = New System.Drawing.Point(2, 337)
        Me.GridButton22.Name = "GridButton22"
        Me.GridButton22.Size = New System.Drawing.Size(120, 91)
        Me.GridButton22.TabIndex = 21
        '
        'GridButton23
        '
        Me.GridButton23.BackColor = System.Drawing.Color.Transparent
        Me.GridButton23.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton23.ButtonDisplayText = "CButton1"
        Me.GridButton23.ButtonDisplayTime = ""
        Me.GridButton23.ButtonFilePath = 0
        Me.GridButton23.ButtonFilePathText = Nothing
        Me.GridButton23.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton23.ButtonIsAnotherPage = False
        Me.GridButton23.ButtonIsCollection = False
        Me.GridButton23.ButtonIsEvent = False
        Me.GridButton23.ButtonTimeDisplay = True
        Me.GridButton23.Location = New System.Drawing.Point(128, 337)
        Me.GridButton23.Name = "GridButton23"
        Me.GridButton23.Size = New System.Drawing.Size(120, 91)
        Me.GridButton23.TabIndex = 22
        '
        'GridButton24
        '
        Me.GridButton24.BackColor = System.Drawing.Color.Transparent
        Me.GridButton24.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton24.ButtonDisplayText = "CButton1"
        Me.GridButton24.ButtonDisplayTime = ""
        Me.GridButton24.ButtonFilePath = 0
        Me.GridButton24.ButtonFilePathText = Nothing
        Me.GridButton24.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton24.ButtonIsAnotherPage = False
        Me.GridButton24.ButtonIsCollection = False
        Me.GridButton24.ButtonIsEvent = False
        Me.GridButton24.ButtonTimeDisplay = True
        Me.GridButton24.Location = New System.Drawing.Point(254, 337)
        Me.GridButton24.Name = "GridButton24"
        Me.GridButton24.Size = New System.Drawing.Size(120, 91)
        Me.GridButton24.TabIndex = 23
        '
        'GridButton25
        '
        Me.GridButton25.BackColor = System.Drawing.Color.Transparent
        Me.GridButton25.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton25.ButtonDisplayText = "CButton1"
        Me.GridButton25.ButtonDisplayTime = ""
        Me.GridButton25.ButtonFilePath = 0
        Me.GridButton25.ButtonFilePathText = Nothing
        Me.GridButton25.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton25.ButtonIsAnotherPage = False
        Me.GridButton25.ButtonIsCollection = False
        Me.GridButton25.ButtonIsEvent = False
        Me.GridButton25.ButtonTimeDisplay = True
        Me.GridButton25.Location = New System.Drawing.Point(380, 337)
        Me.GridButton25.Name = "GridButton25"
        Me.GridButton25.Size = New System.Drawing.Size(120, 91)
        Me.GridButton25.TabIndex = 24
        '
        'GridButton26
        '
        Me.GridButton26.BackColor = System.Drawing.Color.Transparent
        Me.GridButton26.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton26.ButtonDisplayText = "CButton1"
        Me.GridButton26.ButtonDisplayTime = ""
        Me.GridButton26.ButtonFilePath = 0
        Me.GridButton26.ButtonFilePathText = Nothing
        Me.GridButton26.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton26.ButtonIsAnotherPage = False
        Me.GridButton26.ButtonIsCollection = False
        Me.GridButton26.ButtonIsEvent = False
        Me.GridButton26.ButtonTimeDisplay = True
        Me.GridButton26.Location = New System.Drawing.Point(506, 337)
        Me.GridButton26.Name = "GridButton26"
        Me.GridButton26.Size = New System.Drawing.Size(120, 91)
        Me.GridButton26.TabIndex = 25
        '
        'GridButton27
        '
        Me.GridButton27.BackColor = System.Drawing.Color.Transparent
        Me.GridButton27.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton27.ButtonDisplayText = "CButton1"
        Me.GridButton27.ButtonDisplayTime = ""
        Me.GridButton27.ButtonFilePath = 0
        Me.GridButton27.ButtonFilePathText = Nothing
        Me.GridButton27.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton27.ButtonIsAnotherPage = False
        Me.GridButton27.ButtonIsCollection = False
        Me.GridButton27.ButtonIsEvent = False
        Me.GridButton27.ButtonTimeDisplay = True
        Me.GridButton27.Location = New System.Drawing.Point(632, 337)
        Me.GridButton27.Name = "GridButton27"
        Me.GridButton27.Size = New System.Drawing.Size(120, 91)
        Me.GridButton27.TabIndex = 26
        '
        'GridButton28
        '
        Me.GridButton28.BackColor = System.Drawing.Color.Transparent
        Me.GridButton28.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton28.ButtonDisplayText = "CButton1"
        Me.GridButton28.ButtonDisplayTime = ""
        Me.GridButton28.ButtonFilePath = 0
        Me.GridButton28.ButtonFilePathText = Nothing
        Me.GridButton28.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton28.ButtonIsAnotherPage = False
        Me.GridButton28.ButtonIsCollection = False
        Me.GridButton28.ButtonIsEvent = False
        Me.GridButton28.ButtonTimeDisplay = True
        Me.GridButton28.Location = New System.Drawing.Point(758, 337)
        Me.GridButton28.Name = "GridButton28"
        Me.GridButton28.Size = New System.Drawing.Size(120, 91)
        Me.GridButton28.TabIndex = 27
        '
        'GridButton29
        '
        Me.GridButton29.BackColor = System.Drawing.Color.Transparent
        Me.GridButton29.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton29.ButtonDisplayText = "CButton1"
        Me.GridButton29.ButtonDisplayTime = ""
        Me.GridButton29.ButtonFilePath = 0
        Me.GridButton29.ButtonFilePathText = Nothing
        Me.GridButton29.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton29.ButtonIsAnotherPage = False
        Me.GridButton29.ButtonIsCollection = False
        Me.GridButton29.ButtonIsEvent = False
        Me.GridButton29.ButtonTimeDisplay = True
        Me.GridButton29.Location = New System.Drawing.Point(2, 434)
        Me.GridButton29.Name = "GridButton29"
        Me.GridButton29.Size = New System.Drawing.Size(120, 91)
        Me.GridButton29.TabIndex = 28
        '
        'GridButton30
        '
        Me.GridButton30.BackColor = System.Drawing.Color.Transparent
        Me.GridButton30.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton30.ButtonDisplayText = "CButton1"
        Me.GridButton30.ButtonDisplayTime = ""
        Me.GridButton30.ButtonFilePath = 0
        Me.GridButton30.ButtonFilePathText = Nothing
        Me.GridButton30.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton30.ButtonIsAnotherPage = False
        Me.GridButton30.ButtonIsCollection = False
        Me.GridButton30.ButtonIsEvent = False
        Me.GridButton30.ButtonTimeDisplay = True
        Me.GridButton30.Location = New System.Drawing.Point(128, 434)
        Me.GridButton30.Name = "GridButton30"
        Me.GridButton30.Size = New System.Drawing.Size(120, 91)
        Me.GridButton30.TabIndex = 29
        '
        'GridButton31
        '
        Me.GridButton31.BackColor = System.Drawing.Color.Transparent
        Me.GridButton31.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton31.ButtonDisplayText = "CButton1"
        Me.GridButton31.ButtonDisplayTime = ""
        Me.GridButton31.ButtonFilePath = 0
        Me.GridButton31.ButtonFilePathText = Nothing
        Me.GridButton31.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton31.ButtonIsAnotherPage = False
        Me.GridButton31.ButtonIsCollection = False
        Me.GridButton31.ButtonIsEvent = False
        Me.GridButton31.ButtonTimeDisplay = True
        Me.GridButton31.Location = New System.Drawing.Point(254, 434)
        Me.GridButton31.Name = "GridButton31"
        Me.GridButton31.Size = New System.Drawing.Size(120, 91)
        Me.GridButton31.TabIndex = 30
        '
        'GridButton32
        '
        Me.GridButton32.BackColor = System.Drawing.Color.Transparent
        Me.GridButton32.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton32.ButtonDisplayText = "CButton1"
        Me.GridButton32.ButtonDisplayTime = ""
        Me.GridButton32.ButtonFilePath = 0
        Me.GridButton32.ButtonFilePathText = Nothing
        Me.GridButton32.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton32.ButtonIsAnotherPage = False
        Me.GridButton32.ButtonIsCollection = False
        Me.GridButton32.ButtonIsEvent = False
        Me.GridButton32.ButtonTimeDisplay = True
        Me.GridButton32.Location = New System.Drawing.Point(380, 434)
        Me.GridButton32.Name = "GridButton32"
        Me.GridButton32.Size = New System.Drawing.Size(120, 91)
        Me.GridButton32.TabIndex = 31
        '
        'GridButton33
        '
        Me.GridButton33.BackColor = System.Drawing.Color.Transparent
        Me.GridButton33.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton33.ButtonDisplayText = "CButton1"
        Me.GridButton33.ButtonDisplayTime = ""
        Me.GridButton33.ButtonFilePath = 0
        Me.GridButton33.ButtonFilePathText = Nothing
        Me.GridButton33.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton33.ButtonIsAnotherPage = False
        Me.GridButton33.ButtonIsCollection = False
        Me.GridButton33.ButtonIsEvent = False
        Me.GridButton33.ButtonTimeDisplay = True
        Me.GridButton33.Location = New System.Drawing.Point(506, 434)
        Me.GridButton33.Name = "GridButton33"
        Me.GridButton33.Size = New System.Drawing.Size(120, 91)
        Me.GridButton33.TabIndex = 32
        '
        'GridButton34
        '
        Me.GridButton34.BackColor = System.Drawing.Color.Transparent
        Me.GridButton34.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton34.ButtonDisplayText = "CButton1"
        Me.GridButton34.ButtonDisplayTime = ""
        Me.GridButton34.ButtonFilePath = 0
        Me.GridButton34.ButtonFilePathText = Nothing
        Me.GridButton34.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton34.ButtonIsAnotherPage = False
        Me.GridButton34.ButtonIsCollection = False
        Me.GridButton34.ButtonIsEvent = False
        Me.GridButton34.ButtonTimeDisplay = True
        Me.GridButton34.Location = New System.Drawing.Point(632, 434)
        Me.GridButton34.Name = "GridButton34"
        Me.GridButton34.Size = New System.Drawing.Size(120, 91)
        Me.GridButton34.TabIndex = 33
        '
        'GridButton35
        '
        Me.GridButton35.BackColor = System.Drawing.Color.Transparent
        Me.GridButton35.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton35.ButtonDisplayText = "CButton1"
        Me.GridButton35.ButtonDisplayTime = ""
        Me.GridButton35.ButtonFilePath = 0
        Me.GridButton35.ButtonFilePathText = Nothing
        Me.GridButton35.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton35.ButtonIsAnotherPage = False
        Me.GridButton35.ButtonIsCollection = False
        Me.GridButton35.ButtonIsEvent = False
        Me.GridButton35.ButtonTimeDisplay = True
        Me.GridButton35.Location = New System.Drawing.Point(758, 434)
        Me.GridButton35.Name = "GridButton35"
        Me.GridButton35.Size = New System.Drawing.Size(120, 91)
        Me.GridButton35.TabIndex = 34
        '
        'GridButton36
        '
        Me.GridButton36.BackColor = System.Drawing.Color.Transparent
        Me.GridButton36.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton36.ButtonDisplayText = "CButton1"
        Me.GridButton36.ButtonDisplayTime = ""
        Me.GridButton36.ButtonFilePath = 0
        Me.GridButton36.ButtonFilePathText = Nothing
        Me.GridButton36.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton36.ButtonIsAnotherPage = False
        Me.GridButton36.ButtonIsCollection = False
        Me.GridButton36.ButtonIsEvent = False
        Me.GridButton36.ButtonTimeDisplay = True
        Me.GridButton36.Location = New System.Drawing.Point(2, 531)
        Me.GridButton36.Name = "GridButton36"
        Me.GridButton36.Size = New System.Drawing.Size(120, 91)
        Me.GridButton36.TabIndex = 35
        '
        'GridButton37
        '
        Me.GridButton37.BackColor = System.Drawing.Color.Transparent
        Me.GridButton37.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton37.ButtonDisplayText = "CButton1"
        Me.GridButton37.ButtonDisplayTime = ""
        Me.GridButton37.ButtonFilePath = 0
        Me.GridButton37.ButtonFilePathText = Nothing
        Me.GridButton37.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton37.ButtonIsAnotherPage = False
        Me.GridButton37.ButtonIsCollection = False
        Me.GridButton37.ButtonIsEvent = False
        Me.GridButton37.ButtonTimeDisplay = True
        Me.GridButton37.Location = New System.Drawing.Point(128, 531)
        Me.GridButton37.Name = "GridButton37"
        Me.GridButton37.Size = New System.Drawing.Size(120, 91)
        Me.GridButton37.TabIndex = 36
        '
        'GridButton38
        '
        Me.GridButton38.BackColor = System.Drawing.Color.Transparent
        Me.GridButton38.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton38.ButtonDisplayText = "CButton1"
        Me.GridButton38.ButtonDisplayTime = ""
        Me.GridButton38.ButtonFilePath = 0
        Me.GridButton38.ButtonFilePathText = Nothing
        Me.GridButton38.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton38.ButtonIsAnotherPage = False
        Me.GridButton38.ButtonIsCollection = False
        Me.GridButton38.ButtonIsEvent = False
        Me.GridButton38.ButtonTimeDisplay = True
        Me.GridButton38.Location = New System.Drawing.Point(254, 531)
        Me.GridButton38.Name = "GridButton38"
        Me.GridButton38.Size = New System.Drawing.Size(120, 91)
        Me.GridButton38.TabIndex = 37
        '
        'GridButton39
        '
        Me.GridButton39.BackColor = System.Drawing.Color.Transparent
        Me.GridButton39.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton39.ButtonDisplayText = "CButton1"
        Me.GridButton39.ButtonDisplayTime = ""
        Me.GridButton39.ButtonFilePath = 0
        Me.GridButton39.ButtonFilePathText = Nothing
        Me.GridButton39.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton39.ButtonIsAnotherPage = False
        Me.GridButton39.ButtonIsCollection = False
        Me.GridButton39.ButtonIsEvent = False
        Me.GridButton39.ButtonTimeDisplay = True
        Me.GridButton39.Location = New System.Drawing.Point(380, 531)
        Me.GridButton39.Name = "GridButton39"
        Me.GridButton39.Size = New System.Drawing.Size(120, 91)
        Me.GridButton39.TabIndex = 38
        '
        'GridButton40
        '
        Me.GridButton40.BackColor = System.Drawing.Color.Transparent
        Me.GridButton40.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton40.ButtonDisplayText = "CButton1"
        Me.GridButton40.ButtonDisplayTime = ""
        Me.GridButton40.ButtonFilePath = 0
        Me.GridButton40.ButtonFilePathText = Nothing
        Me.GridButton40.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton40.ButtonIsAnotherPage = False
        Me.GridButton40.ButtonIsCollection = False
        Me.GridButton40.ButtonIsEvent = False
        Me.GridButton40.ButtonTimeDisplay = True
        Me.GridButton40.Location = New System.Drawing.Point(506, 531)
        Me.GridButton40.Name = "GridButton40"
        Me.GridButton40.Size = New System.Drawing.Size(120, 91)
        Me.GridButton40.TabIndex = 39
        '
        'GridButton41
        '
        Me.GridButton41.BackColor = System.Drawing.Color.Transparent
        Me.GridButton41.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton41.ButtonDisplayText = "CButton1"
        Me.GridButton41.ButtonDisplayTime = ""
        Me.GridButton41.ButtonFilePath = 0
        Me.GridButton41.ButtonFilePathText = Nothing
        Me.GridButton41.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton41.ButtonIsAnotherPage = False
        Me.GridButton41.ButtonIsCollection = False
        Me.GridButton41.ButtonIsEvent = False
        Me.GridButton41.ButtonTimeDisplay = True
        Me.GridButton41.Location = New System.Drawing.Point(632, 531)
        Me.GridButton41.Name = "GridButton41"
        Me.GridButton41.Size = New System.Drawing.Size(120, 91)
        Me.GridButton41.TabIndex = 40
        '
        'GridButton42
        '
        Me.GridButton42.BackColor = System.Drawing.Color.Transparent
        Me.GridButton42.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton42.ButtonDisplayText = "CButton1"
        Me.GridButton42.ButtonDisplayTime = ""
        Me.GridButton42.ButtonFilePath = 0
        Me.GridButton42.ButtonFilePathText = Nothing
        Me.GridButton42.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton42.ButtonIsAnotherPage = False
        Me.GridButton42.ButtonIsCollection = False
        Me.GridButton42.ButtonIsEvent = False
        Me.GridButton42.ButtonTimeDisplay = True
        Me.GridButton42.Location = New System.Drawing.Point(758, 531)
        Me.GridButton42.Name = "GridButton42"
        Me.GridButton42.Size = New System.Drawing.Size(120, 91)
        Me.GridButton42.TabIndex = 41
        '
        'GridButton43
        '
        Me.GridButton43.BackColor = System.Drawing.Color.Transparent
        Me.GridButton43.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton43.ButtonDisplayText = "CButton1"
        Me.GridButton43.ButtonDisplayTime = ""
        Me.GridButton43.ButtonFilePath = 0
        Me.GridButton43.ButtonFilePathText = Nothing
        Me.GridButton43.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton43.ButtonIsAnotherPage = False
        Me.GridButton43.ButtonIsCollection = False
        Me.GridButton43.ButtonIsEvent = False
        Me.GridButton43.ButtonTimeDisplay = True
        Me.GridButton43.Location = New System.Drawing.Point(2, 628)
        Me.GridButton43.Name = "GridButton43"
        Me.GridButton43.Size = New System.Drawing.Size(120, 91)
        Me.GridButton43.TabIndex = 42
        '
        'GridButton44
        '
        Me.GridButton44.BackColor = System.Drawing.Color.Transparent
        Me.GridButton44.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton44.ButtonDisplayText = "CButton1"
        Me.GridButton44.ButtonDisplayTime = ""
        Me.GridButton44.ButtonFilePath = 0
        Me.GridButton44.ButtonFilePathText = Nothing
        Me.GridButton44.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton44.ButtonIsAnotherPage = False
        Me.GridButton44.ButtonIsCollection = False
        Me.GridButton44.ButtonIsEvent = False
        Me.GridButton44.ButtonTimeDisplay = True
        Me.GridButton44.Location = New System.Drawing.Point(128, 628)
        Me.GridButton44.Name = "GridButton44"
        Me.GridButton44.Size = New System.Drawing.Size(120, 91)
        Me.GridButton44.TabIndex = 43
        '
        'GridButton45
        '
        Me.GridButton45.BackColor = System.Drawing.Color.Transparent
        Me.GridButton45.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton45.ButtonDisplayText = "CButton1"
        Me.GridButton45.ButtonDisplayTime = ""
        Me.GridButton45.ButtonFilePath = 0
        Me.GridButton45.ButtonFilePathText = Nothing
        Me.GridButton45.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton45.ButtonIsAnotherPage = False
        Me.GridButton45.ButtonIsCollection = False
        Me.GridButton45.ButtonIsEvent = False
        Me.GridButton45.ButtonTimeDisplay = True
        Me.GridButton45.Location = New System.Drawing.Point(254, 628)
        Me.GridButton45.Name = "GridButton45"
        Me.GridButton45.Size = New System.Drawing.Size(120, 91)
        Me.GridButton45.TabIndex = 44
        '
        'GridButton46
        '
        Me.GridButton46.BackColor = System.Drawing.Color.Transparent
        Me.GridButton46.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton46.ButtonDisplayText = "CButton1"
        Me.GridButton46.ButtonDisplayTime = ""
        Me.GridButton46.ButtonFilePath = 0
        Me.GridButton46.ButtonFilePathText = Nothing
        Me.GridButton46.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton46.ButtonIsAnotherPage = False
        Me.GridButton46.ButtonIsCollection = False
        Me.GridButton46.ButtonIsEvent = False
        Me.GridButton46.ButtonTimeDisplay = True
        Me.GridButton46.Location = New System.Drawing.Point(380, 628)
        Me.GridButton46.Name = "GridButton46"
        Me.GridButton46.Size = New System.Drawing.Size(120, 91)
        Me.GridButton46.TabIndex = 45
        '
        'GridButton47
        '
        Me.GridButton47.BackColor = System.Drawing.Color.Transparent
        Me.GridButton47.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton47.ButtonDisplayText = "CButton1"
        Me.GridButton47.ButtonDisplayTime = ""
        Me.GridButton47.ButtonFilePath = 0
        Me.GridButton47.ButtonFilePathText = Nothing
        Me.GridButton47.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton47.ButtonIsAnotherPage = False
        Me.GridButton47.ButtonIsCollection = False
        Me.GridButton47.ButtonIsEvent = False
        Me.GridButton47.ButtonTimeDisplay = True
        Me.GridButton47.Location = New System.Drawing.Point(506, 628)
        Me.GridButton47.Name = "GridButton47"
        Me.GridButton47.Size = New System.Drawing.Size(120, 91)
        Me.GridButton47.TabIndex = 46
        '
        'GridButton48
        '
        Me.GridButton48.BackColor = System.Drawing.Color.Transparent
        Me.GridButton48.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton48.ButtonDisplayText = "CButton1"
        Me.GridButton48.ButtonDisplayTime = ""
        Me.GridButton48.ButtonFilePath = 0
        Me.GridButton48.ButtonFilePathText = Nothing
        Me.GridButton48.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton48.ButtonIsAnotherPage = False
        Me.GridButton48.ButtonIsCollection = False
        Me.GridButton48.ButtonIsEvent = False
        Me.GridButton48.ButtonTimeDisplay = True
        Me.GridButton48.Location = New System.Drawing.Point(632, 628)
        Me.GridButton48.Name = "GridButton48"
        Me.GridButton48.Size = New System.Drawing.Size(120, 91)
        Me.GridButton48.TabIndex = 47
        '
        'GridButton49
        '
        Me.GridButton49.BackColor = System.Drawing.Color.Transparent
        Me.GridButton49.ButtonBackColour = System.Drawing.Color.Empty
        Me.GridButton49.ButtonDisplayText = "CButton1"
        Me.GridButton49.ButtonDisplayTime = ""
        Me.GridButton49.ButtonFilePath = 0
        Me.GridButton49.ButtonFilePathText = Nothing
        Me.GridButton49.ButtonForeColour = System.Drawing.SystemColors.ControlText
        Me.GridButton49.ButtonIsAnotherPage = False
        Me.GridButton49.ButtonIsCollection = False
        Me.GridButton49.ButtonIsEvent = False
        Me.GridButton49.ButtonTimeDisplay = True
        Me.GridButton49.Location = New System.Drawing.Point(758, 628)
        Me.GridButton49.Name = "GridButton49"
        Me.GridButton49.Size = New System.Drawing.Size(120, 91)
        Me.GridButton49.TabIndex = 48
        '
        'CButton2
        '
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.CButton2.CenterPtTracker = DesignerRectTracker1
        Me.CButton2.ColorFillBlend = New CButtonLib.cBlendItems(New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))}, New Single() {0.0!, 0.5!, 1.0!})
        Me.CButton2.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.CButton2.Corners.All = CType(6, Short)
        Me.CButton2.Corners.LowerLeft = CType(6, Short)
        Me.CButton2.Corners.LowerRight = CType(6, Short)
        Me.CButton2.Corners.UpperLeft = CType(6, Short)
        Me.CButton2.Corners.UpperRight = CType(6, Short)
        Me.CButton2.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.CButton2.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CButton2.FocalPoints.CenterPtX = 0.4649123!
        Me.CButton2.FocalPoints.CenterPtY = 0.4411765!
        Me.CButton2.FocalPoints.FocusPtX = 0.0!
        Me.CButton2.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.CButton2.FocusPtTracker = DesignerRectTracker2
        Me.CButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton2.Image = Nothing
        Me.CButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton2.ImageIndex = 0
        Me.CButton2.ImageSize = New System.Drawing.Size(16, 16)
        Me.CButton2.Location = New System.Drawing.Point(250, 6)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.CButton2.SideImage = Nothing
        Me.CButton2.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CButton2.SideImageSize = New System.Drawing.Size(48, 48)
        Me.CButton2.Size = New System.Drawing.Size(114, 34)
        Me.CButton2.TabIndex = 52
        Me.CButton2.Text = "FRONT PAGE"
        Me.CButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.CButton2.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'CButton1
        '
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.CButton1.CenterPtTracker = DesignerRectTracker3
        Me.CButton1.ColorFillBlend = New CButtonLib.cBlendItems(New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))}, New Single() {0.0!, 0.5!, 1.0!})
        Me.CButton1.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.CButton1.Corners.All = CType(6, Short)
        Me.CButton1.Corners.LowerLeft = CType(6, Short)
        Me.CButton1.Corners.LowerRight = CType(6, Short)
        Me.CButton1.Corners.UpperLeft = CType(6, Short)
        Me.CButton1.Corners.UpperRight = CType(6, Short)
        Me.CButton1.FillType = CButtonLib.CButton.eFillType.GradientLinear
        Me.CButton1.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CButton1.FocalPoints.CenterPtX = 0.4958678!
        Me.CButton1.FocalPoints.CenterPtY = 0.5428572!
        Me.CButton1.FocalPoints.FocusPtX = 0.0!
        Me.CButton1.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.CButton1.FocusPtTracker = DesignerRectTracker4
        Me.CButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton1.Image = Nothing
        Me.CButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton1.ImageIndex = 0
        Me.CButton1.ImageSize = New System.Drawing.Size(16, 16)
        Me.CButton1.Location = New System.Drawing.Point(2, 6)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.CButton1.SideImage = Nothing
        Me.CButton1.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CButton1.SideImageSize = New System.Drawing.Size(48, 48)
        Me.CButton1.Size = New System.Drawing.Size(242, 35)
        Me.CButton1.TabIndex = 51
        Me.CButton1.Tag = "False"
        Me.CButton1.Text = "INSTANT PLAY OFF"
        Me.CButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.CButton1.TextMargin = New System.Windows.Forms.Padding(0)
        '
        'BigButtonBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BlueViolet
        Me.ClientSize = New System.Drawing.Size(884, 722)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.GridButton49)
        Me.Controls.Add(Me.GridButton48)
        Me.Controls.Add(Me.GridButton47)
        Me.Controls.Add(Me.GridButton46)
        Me.Controls.Add(Me.GridButton45)
        Me.Controls.Add(Me.GridButton44)
        Me.Controls.Add(Me.GridButton43)
        Me.Controls.Add(Me.GridButton42)
        Me.Controls.Add(Me.GridButton41)
        Me.Controls.Add(Me.GridButton40)
        Me.Controls.Add(Me.GridButton39)
        Me.Controls.Add(Me.GridButton38)
        Me.Controls.Add(Me.GridButton37)
        Me.Controls.Add(Me.GridButton36)
        Me.Controls.Add(Me.GridButton35)
        Me.Controls.Add(Me.GridButton34)
        Me.Controls.Add(Me.GridButton33)
        Me.Controls.Add(Me.GridButton32)
        Me.Controls.Add(Me.GridButton31)
        Me.Controls.Add(Me.GridButton30)
        Me.Controls.Add(Me.GridButton29)
        Me.Controls.Add(Me.GridButton28)
        Me.Controls.Add(Me.GridButton27)
        Me.Controls.Add(Me.GridButton26)
        Me.Controls.Add(Me.GridButton25)
        Me.Controls.Add(Me.GridButton24)
        Me.Controls.Add(Me.GridButton23)
        Me.Controls.Add(Me.GridButton22)
        Me.Controls.Add(Me.GridButton21)
        Me.Controls.Add(Me.GridButton20)
        Me.Controls.Add(Me.GridButton19)
        Me.Controls.Add(Me.GridButton18)
        Me.Controls.Add(Me.GridButton17)
        Me.Controls.Add(Me.GridButton16)
        Me.Controls.Add(Me.GridButton15)
        Me.Controls.Add(Me.GridButton14)
        Me.Controls.Add(Me.GridButton13)
        Me.Controls.Add(Me.GridButton12)
        Me.Controls.Add(Me.GridButton11)
        Me.Controls.Add(Me.GridButton10)
        Me.Controls.Add(Me.GridButton9)
        Me.Controls.Add(Me.GridButton8)
        Me.Controls.Add(Me.GridButton7)
        Me.Controls.Add(Me.GridButton6)
        Me.Controls.Add(Me.GridButton5)
        Me.Controls.Add(Me.GridButton4)
        Me.Controls.Add(Me.GridButton3)
        Me.Controls.Add(Me.GridButton2)
        Me.Controls.Add(Me.GridButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BigButtonBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Large Hotkeys"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridButton1 As GridButtons.GridButton
    Friend WithEvents GridButton2 As GridButtons.GridButton
    Friend WithEvents GridButton3 As GridButtons.GridButton
    Friend WithEvents GridButton4 As GridButtons.GridButton
    Friend WithEvents GridButton5 As GridButtons.GridButton
    Friend WithEvents GridButton6 As GridButtons.GridButton
    Friend WithEvents GridButton7 As GridButtons.GridButton
    Friend WithEvents GridButton8 As GridButtons.GridButton
    Friend WithEvents GridButton9 As GridButtons.GridButton
    Friend WithEvents GridButton10 As GridButtons.GridButton
    Friend WithEvents GridButton11 As GridButtons.GridButton
    Friend WithEvents GridButton12 As GridButtons.GridButton
    Friend WithEvents GridButton13 As GridButtons.GridButton
    Friend WithEvents GridButton14 As GridButtons.GridButton
    Friend WithEvents GridButton15 As GridButtons.GridButton
    Friend WithEvents GridButton16 As GridButtons.GridButton
    Friend WithEvents GridButton17 As GridButtons.GridButton
    Friend WithEvents GridButton18 As GridButtons.GridButton
    Friend WithEvents GridButton19 As GridButtons.GridButton
    Friend WithEvents GridButton20 As GridButtons.GridButton
    Friend WithEvents GridButton21 As GridButtons.GridButton
    Friend WithEvents GridButton22 As GridButtons.GridButton
    Friend WithEvents GridButton23 As GridButtons.GridButton
    Friend WithEvents GridButton24 As GridButtons.GridButton
    Friend WithEvents GridButton25 As GridButtons.GridButton
    Friend WithEvents GridButton26 As GridButtons.GridButton
    Friend WithEvents GridButton27 As GridButtons.GridButton
    Friend WithEvents GridButton28 As GridButtons.GridButton
    Friend WithEvents GridButton29 As GridButtons.GridButton
    Friend WithEvents GridButton30 As GridButtons.GridButton
    Friend WithEvents GridButton31 As GridButtons.GridButton
    Friend WithEvents GridButton32 As GridButtons.GridButton
    Friend WithEvents GridButton33 As GridButtons.GridButton
    Friend WithEvents GridButton34 As GridButtons.GridButton
    Friend WithEvents GridButton35 As GridButtons.GridButton
    Friend WithEvents GridButton36 As GridButtons.GridButton
    Friend WithEvents GridButton37 As GridButtons.GridButton
    Friend WithEvents GridButton38 As GridButtons.GridButton
    Friend WithEvents GridButton39 As GridButtons.GridButton
    Friend WithEvents GridButton40 As GridButtons.GridButton
    Friend WithEvents GridButton41 As GridButtons.GridButton
    Friend WithEvents GridButton42 As GridButtons.GridButton
    Friend WithEvents GridButton43 As GridButtons.GridButton
    Friend WithEvents GridButton44 As GridButtons.GridButton
    Friend WithEvents GridButton45 As GridButtons.GridButton
    Friend WithEvents GridButton46 As GridButtons.GridButton
    Friend WithEvents GridButton47 As GridButtons.GridButton
    Friend WithEvents GridButton48 As GridButtons.GridButton
    Friend WithEvents GridButton49 As GridButtons.GridButton
    Friend WithEvents CButton2 As CButtonLib.CButton
    Friend WithEvents CButton1 As CButtonLib.CButton

End Class
