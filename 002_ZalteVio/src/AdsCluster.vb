''' <summary>
''' Shown in live assist when an advert cluster is due: the operator loads the cluster's adverts
''' into the playlist at a chosen row, or skips it.
''' </summary>
Public Class AdsCluster
    Dim cluster As DataTable

    ''' <summary>
    ''' Lists the cluster's adverts (AdvertClusters rows, in priority order).
    ''' </summary>
    Public Sub SetupPage(ByVal t As DataTable)
        cluster = t
        AdvertList.Items.Clear()
        For Each r As DataRow In t.Rows
            Dim audiorow As DataRow = Form1.audiotable.Rows.Find(r("AdvertID"))
            If audiorow Is Nothing Then
                AdvertList.Items.Add(r("AdvertID") & " (not in the library)")
            Else
                AdvertList.Items.Add(audiorow("Artist") & " - " & audiorow("Title"))
            End If
        Next
        PositionBox.Value = 0
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        Form1.LoadAdsCluster(cluster, PositionBox.Value)
        Me.Close()
    End Sub

    Private Sub SkipButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkipButton.Click
        Form1.WriteLog("Advert Cluster: skipped by the operator")
        Me.Close()
    End Sub
End Class
