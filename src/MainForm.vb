' Loads module configurations from a WCF service into the grid, then asks the service to update
' each ticked row and shows the first reply string in that row's Result cell. The service address
' comes from the website textbox, and the credentials come from the other inputs. Each button
' handler builds a fresh client and header. On success it closes the client; on any failure it
' aborts the client and rethrows.
Imports System.ServiceModel
Imports SVNControlIWebCF.IWebCF

Public Class MainForm

    Private Sub btnGetSVNControlConfigs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSVNControlConfigs.Click
        ToolStripProgressBar1.Maximum = 100
        ToolStripProgressBar1.Value = 50

        ' The client is created outside the Try so the Catch can abort it.
        Dim webSvn As WebSVNControlClient = GetWCFClient()
        Try
            Dim header As IWebAuthenticationHeader = GetWCFClientHeader()

            Dim configs As List(Of SVNConfigInstance) = webSvn.GetSVNModuleConfigs(header)
            webSvn.Close()

            ' Only columns defined on the grid are shown. The Update and Result cells are looked
            ' up by those column names.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = configs
        Catch
            webSvn.Abort()
            Throw
        End Try

        ' The bar reaches 100 only when no exception was raised.
        ToolStripProgressBar1.Value = 100
    End Sub

    Private Function GetWCFClient() As WebSVNControlClient
        Dim webSvnClient As WebSVNControlClient = New WebSVNControlClient
        webSvnClient.Endpoint.Address = New EndpointAddress(String.Format("{0}/DesktopModules/IWebCF/CoreService.svc/IWebSVNControl", txtWebsite.Text))
        Return webSvnClient
    End Function

    Private Function GetWCFClientHeader() As IWebAuthenticationHeader
        Dim webSvnClientHeader As IWebAuthenticationHeader = New IWebAuthenticationHeader
        ' Sent as the string "True" or "False".
        webSvnClientHeader.Encrypted = chkEncrypted.Checked.ToString
        webSvnClientHeader.Password = txtPassword.Text
        ' Non-numeric portal text throws here, inside the callers' Try, so no service call is
        ' made.
        webSvnClientHeader.PortalID = CInt(txtPortal.Text)
        webSvnClientHeader.Username = txtUsername.Text
        webSvnClientHeader.WebPageCall = "False"
        Return webSvnClientHeader
    End Function

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ToolStripProgressBar1.Maximum = 100
        ToolStripProgressBar1.Value = 50

        Dim webSvn As WebSVNControlClient = GetWCFClient()
        Try
            Dim header As IWebAuthenticationHeader = GetWCFClientHeader()

            Dim result As List(Of String)
            For Each dgvr As DataGridViewRow In DataGridView1.Rows
                ' CBool of an untouched, empty cell gives False, so that row is skipped.
                If CBool(dgvr.Cells("Update").Value) Then
                    ' Each ticked row makes its own call on the same open client, keyed by the
                    ' bound configuration's TabModuleId.
                    result = webSvn.RequestSVNModuleUpdate(header, CType(dgvr.DataBoundItem, SVNConfigInstance).TabModuleId)
                    If result.Count > 0 Then
                        dgvr.Cells("Result").Value = result.Item(0)
                    End If
                End If
            Next
            webSvn.Close()
        Catch
            webSvn.Abort()
            Throw
        End Try

        ToolStripProgressBar1.Value = 100
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' A click on any cell toggles the row's Update flag. A header click has RowIndex -1,
            ' and its exception is swallowed.
            Dim dgvc As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells("Update")
            dgvc.Value = Not CBool(dgvc.Value)
        Catch ex As Exception

        End Try
    End Sub
End Class
