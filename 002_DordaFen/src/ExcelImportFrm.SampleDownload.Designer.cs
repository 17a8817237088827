#pragma warning disable 1591

using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DordaFen
{
    public partial class ExcelImportFrm : global::System.Windows.Forms.Form
    {
        private void PermissionTimer_Tick(object sender, EventArgs e)
        {
            if (Operators.CompareString(newpermission.Text, "Block", false) == 0)
            {
                PermissionTimer.Enabled = false;
                Interaction.MsgBox("User permission denied.", MsgBoxStyle.OkOnly);
                Close();
            }
            if (PermissionTimer.Enabled)
                PermissionTimer.Enabled = false;
        }

        private void LinkLabel1_LinkClicked(Object sender, LinkLabelLinkClickedEventArgs e)
        {
            try
            {
                System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12;
                if (!My.MyProject.Computer.Network.Ping("www.google.com"))
                {
                    Interaction.MsgBox("Computer not connected to the internet.", MsgBoxStyle.OkOnly);
                    return;
                }

                Cursor = Cursors.WaitCursor;

                string savePath = System.IO.Path.Combine(My.MyProject.Application.Info.DirectoryPath, "Downloads");
                if (!System.IO.Directory.Exists(savePath))
                    System.IO.Directory.CreateDirectory(savePath);

                string fileName = System.IO.Path.Combine(savePath, "SampleExcelForItemImport.xlsx");
                Uri url = new Uri("https://downloads.example/erp/store/supports/SampleExcelForItemImport.xlsx");

                // Always create a new WebClient
                webclient = new System.Net.WebClient();
                webclient.Headers.Add("User-Agent", "Mozilla/5.0");
                webclient.Headers.Add("Accept", "*/*");
                webclient.Headers.Add("Accept-Language", "en-US");
                webclient.DownloadFileCompleted += webclient_DownloadFileCompleted;

                webclient.DownloadFileAsync(url, fileName);
            }
            catch (Exception ex)
            {
                Cursor = Cursors.Default;
                Interaction.MsgBox("Error: " + ex.Message, MsgBoxStyle.OkOnly);
            }
        }

        private void webclient_DownloadFileCompleted(object sender, System.ComponentModel.AsyncCompletedEventArgs e)
        {
            Cursor = Cursors.Default;
            string savePath = System.IO.Path.Combine(My.MyProject.Application.Info.DirectoryPath, "Downloads");

            if (e.Error != null)
            {
                Interaction.MsgBox("Download failed: " + e.Error.Message, MsgBoxStyle.OkOnly);
            }
            else if (e.Cancelled)
            {
                Interaction.MsgBox("Download cancelled.", MsgBoxStyle.OkOnly);
            }
            else
            {
                Interaction.MsgBox("Download completed successfully.", MsgBoxStyle.OkOnly);
                System.Diagnostics.Process.Start("explorer.exe", savePath);
            }
        }
    }
}

#pragma warning restore 1591
