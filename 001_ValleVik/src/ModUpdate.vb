Imports System.Xml
Imports System.IO
Imports ValleVik.My.Resources
Imports System.Net
Imports System.Windows.Forms

''' <summary>
''' Fetches a newer updater package from the server named by SClass.HostAddress. GetHeliosUpdate
''' shows FrmUpdateApp while LerXML reads an XML manifest and compares its version with the
''' ProductVersion of the local updater executable. When the manifest is newer, or no local copy
''' exists, LerXML calls Download, which streams the file into the startup folder and, for a zip,
''' puts it in place as the updater executable. Progress and cancellation go out through the module
''' events SetProgressInfo, DownloadProgress and Cancelled. bCancel is checked between steps and
''' after each chunk. bArquivo is set in LerXML and read by Download, so LerXML must run first.
''' Errors are shown in message boxes and are not rethrown.
''' </summary>
Module ModUpdate
    Public bDownload As Boolean = False
    Public bRun As Boolean = False
    'Atualização Automatica
    Public Event ExtractProgress(ByVal m As Integer, ByVal n As Integer)
    Public Event DownloadProgress(ByVal b As Long)
    Public Event SetProgressInfo(ByVal info As String, ByVal limit As Integer)
    Public Event Cancelled()
    Private bArquivo As Boolean = False
    Public bRunning As Boolean = False
    Public bCancel As Boolean = False
    Public UpdateID As String = "HeliosUpdate"

    Public Sub GetHeliosUpdate()
        Try
            Dim x As New FrmUpdateApp()
            x.Show()
            ' Lets the form paint before LerXML blocks the UI thread. The form is closed whether
            ' LerXML downloaded, cancelled or failed.
            Application.DoEvents()
            LerXML()
            x.Close()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(ex.ToString, msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub LerXML()
        Try
            Dim root As XmlDocument = New XmlDocument
            Dim strXmlFilePath As String = String.Empty
            Dim strXmlFilePath_Reg As String = String.Empty
            RaiseEvent SetProgressInfo("Obtendo informações...", 0)
            ' Kept at module level so Download knows whether an old executable has to be deleted
            ' before the copy.
            bArquivo = File.Exists(String.Format("{0}\{1}.exe", System.Windows.Forms.Application.StartupPath, UpdateID))
            'Busca XML no servidor
            strXmlFilePath = String.Format("http://{0}/{1}/{1}.xml", SClass.HostAddress, UpdateID)
            If bArquivo Then
                ' VersionTest needs this to be four dot-separated numbers.
                strXmlFilePath_Reg = FileVersionInfo.GetVersionInfo(String.Format("{0}\{1}.exe", System.Windows.Forms.Application.StartupPath, UpdateID)).ProductVersion()
            End If
            Dim request As WebRequest = WebRequest.Create(strXmlFilePath)
            Dim response As WebResponse = request.GetResponse
            Dim dataStream As Stream = response.GetResponseStream
            root.Load(dataStream)
            response.Close()

            If bArquivo Then
                ' The manifest is read by node position: the first attribute of the second child
                ' of the document's second top-level node, so the manifest must keep that node
                ' order. If the local copy is not older, Cancelled is raised and nothing is
                ' downloaded. Without a local copy this check is skipped.
                If Not VersionTest(strXmlFilePath_Reg, root.ChildNodes(1).ChildNodes(1).Attributes(0).InnerText) Then
                    RaiseEvent Cancelled()
                    Exit Sub
                End If
            End If

            Dim url As String = root.ChildNodes(1).ChildNodes(1).InnerText
            Dim szAux As String = url.Substring(url.LastIndexOf("/") + 1)
            If bCancel Then
                RaiseEvent Cancelled()
                Exit Sub
            Else
                Call Download(szAux, url)
            End If
            Exit Sub
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message, msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Download(ByVal filename As String, ByVal url As String)
        Try
            Dim zipPath As String
            Dim szTempDir, szTempFileName, szFileExt As String
            Dim request As WebRequest
            Dim reader As Stream
            Dim writer As FileStream
            'This goes on the App Path
            szTempDir = System.Windows.Forms.Application.StartupPath & "\"
            szTempFileName = szTempDir & filename
            Dim szAux As String = szTempFileName
            'Looks for the last period to check if its a compressed file
            szFileExt = szAux.Substring(szAux.LastIndexOf(".") + 1)
            zipPath = String.Format("{0}{1}.exe", szTempDir, UpdateID)

            If File.Exists(szTempFileName) Then
                File.Delete(szTempFileName)
            End If

            request = HttpWebRequest.Create(url)
            Dim response As WebResponse = request.GetResponse()
            Dim size As Double = CType(response, HttpWebResponse).ContentLength
            reader = response.GetResponseStream()
            writer = File.Create(szTempFileName)

            ' The limit is in thousands of bytes. For example, a ContentLength of 2,500,000 gives
            ' 2500. An unknown length (-1) gives 0. DownloadProgress uses the same unit.
            RaiseEvent SetProgressInfo(String.Format("Downloading {0}...", filename), CInt(size / 1000))

            Dim buffer(1023) As Byte
            Dim bytesRead As Integer
            ' Get from Stream and write to disk
            Do
                ' Reads up to 1024 bytes per pass. The loop stops when Read returns 0 at end of
                ' stream, or when bCancel has been set by UI code that DoEvents allows to run.
                bytesRead = reader.Read(buffer, 0, buffer.Length)
                writer.Write(buffer, 0, bytesRead)
                RaiseEvent DownloadProgress(CLng(writer.Length / 1000))
                Application.DoEvents()
            Loop While Not (bCancel) AndAlso bytesRead > 0

            reader.Close()
            writer.Close()
            response.Close()

            ' On cancel, Cancelled is raised and the existing updater executable is left
            ' untouched.
            If bCancel Then
                RaiseEvent Cancelled()
                Exit Sub
            End If

            ' Only a zip download replaces HeliosUpdate.exe: the old copy is deleted if it
            ' existed, the download is copied to that name, and the downloaded file is removed.
            ' Files with any other extension keep their own name.
            If szFileExt = "zip" Then
                If bArquivo Then
                    File.Delete(String.Format("{0}{1}.exe", szTempDir, UpdateID))
                End If
                File.Copy(szTempFileName, zipPath)
                File.Delete(szTempFileName)
            End If
        Catch ex As System.Security.SecurityException
            MessageBox.Show(ex.Message, msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Function VersionTest(ByVal versao_reg As String, ByVal versao_xml As String) As Boolean
        Try
            Dim aux_versao_reg() As String
            Dim aux_versao_xml() As String

            aux_versao_reg = versao_reg.Split("."c)
            aux_versao_xml = versao_xml.Split("."c)

            Dim reg_v1, reg_v2, reg_v3, reg_v4 As Integer
            Dim xml_v1, xml_v2, xml_v3, xml_v4 As Integer

            reg_v1 = CInt(aux_versao_reg(0)) : reg_v2 = CInt(aux_versao_reg(1)) : reg_v3 = CInt(aux_versao_reg(2)) : reg_v4 = CInt(aux_versao_reg(3))
            xml_v1 = CInt(aux_versao_xml(0)) : xml_v2 = CInt(aux_versao_xml(1)) : xml_v3 = CInt(aux_versao_xml(2)) : xml_v4 = CInt(aux_versao_xml(3))
            If xml_v1 > reg_v1 Or (xml_v1 = reg_v1 And xml_v2 > reg_v2) Or (xml_v1 = reg_v1 And xml_v2 = reg_v2 And xml_v3 > reg_v3) Or (xml_v1 = reg_v1 And xml_v2 = reg_v2 And xml_v3 = reg_v3 And xml_v4 > reg_v4) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        Return False
    End Function
End Module
