''' <summary>
''' Shows one audio record's details as two parallel multi-line labels, one holding the values from
''' a row of Form1.audiotable and the other holding matching captions. A caller passes a primary-key
''' ID to Populateinfo; the Load handler does nothing, so the labels' content comes only from that
''' call.
''' </summary>
Public Class FileInfoPopup

    Private Sub FileInfoPopup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Sub Populateinfo(ByVal Id As Integer)
        ' Rows.Find searches by the table's primary key and returns Nothing when no row matches,
        ' so every indexing of row below depends on the ID existing.
        Dim row As DataRow = Form1.audiotable.Rows.Find(Id)

        Label4.Text = row("AudioPath")
        Dim row1, row2 As String

        ' Each value ends with CR LF so that line N of Label1 pairs with caption N in row2; a
        ' field added here must be added at the same position there.
        row1 = row("ID") & (vbCr) & (vbLf)
        row1 = row1 & row("Artist") & (vbCr) & (vbLf)
        row1 = row1 & row("Title") & (vbCr) & (vbLf)
        row1 = row1 & row("Category") & (vbCr) & (vbLf)
        row1 = row1 & row("Album") & (vbCr) & (vbLf)
        row1 = row1 & row("Year") & (vbCr) & (vbLf)
        row1 = row1 & row("Genre") & (vbCr) & (vbLf)
        row1 = row1 & row("Genre2") & (vbCr) & (vbLf)
        row1 = row1 & row("Genre3") & (vbCr) & (vbLf)
        row1 = row1 & row("DisplayTime") & (vbCr) & (vbLf)
        row1 = row1 & row("Intro") & (vbCr) & (vbLf)
        row1 = row1 & row("next") & (vbCr) & (vbLf)
        row1 = row1 & row("DateAdded") & (vbCr) & (vbLf)
        row1 = row1 & row("DateLastModified") & (vbCr) & (vbLf)
        row1 = row1 & row("DateLastPlayed") & (vbCr) & (vbLf)
        row1 = row1 & row("DateValidFrom") & (vbCr) & (vbLf)
        row1 = row1 & row("DateValidTo") & (vbCr) & (vbLf)
        row1 = row1 & row("TotalPlays") & (vbCr) & (vbLf)

        row1 = row1 & row("Notes") & (vbCr) & (vbLf)

        Label3.Text = "Filename :"

        ' The captions are built in the same order as the values in row1, 19 lines in each.
        row2 = "Audio ID :" & (vbCr) & (vbLf)

        row2 = row2 & "Artist :" & (vbCr) & (vbLf)
        row2 = row2 & "Title :" & (vbCr) & (vbLf)
        row2 = row2 & "Category :" & (vbCr) & (vbLf)
        row2 = row2 & "Album" & (vbCr) & (vbLf)
        row2 = row2 & "Year :" & (vbCr) & (vbLf)
        row2 = row2 & "First Genre :" & (vbCr) & (vbLf)
        row2 = row2 & "Second Genre :" & (vbCr) & (vbLf)
        row2 = row2 & "Third Genre :" & (vbCr) & (vbLf)
        row2 = row2 & "Duration :" & (vbCr) & (vbLf)
        row2 = row2 & "Intro time :" & (vbCr) & (vbLf)
        row2 = row2 & "Next marker :" & (vbCr) & (vbLf)

        row2 = row2 & "Date added :" & (vbCr) & (vbLf)
        row2 = row2 & "Date last modified :" & (vbCr) & (vbLf)
        row2 = row2 & "Date last played :" & (vbCr) & (vbLf)
        row2 = row2 & "Date valid from :" & (vbCr) & (vbLf)
        row2 = row2 & "Date valid to :" & (vbCr) & (vbLf)
        row2 = row2 & "Total Plays :" & (vbCr) & (vbLf)

        row2 = row2 & "Notes :" & (vbCr) & (vbLf)

        ' Label1 holds the values and Label2 holds the captions beside them.
        Label1.Text = row1
        Label2.Text = row2
    End Sub
End Class
