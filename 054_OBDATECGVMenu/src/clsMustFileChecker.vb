' Checks that a fixed set of files is present in the application's startup directory. The
' constructor fills the list of names, and CheckFiles walks it in order and stops at the first
' file it cannot find, recording that file's full path. Callers must run CheckFiles before reading
' IsAllFileExists or NotFoundFileNm. Until then, those properties only hold their initial values
' of True and empty.
Imports System.IO

Public Class clsMustFileChecker

  ''' <summary>
  ''' Bare file names, resolved against the startup directory. The order of this list decides which
  ''' missing file gets reported when several are absent.
  ''' </summary>
  Private mCheckFiles As List(Of String) = New List(Of String)

  ''' <summary>
  ''' Starts as True, so reading the property before any check reports success.
  ''' </summary>
  Private mIsAllFileExists As Boolean = True
  Public ReadOnly Property IsAllFileExists() As Boolean
    Get
      Return mIsAllFileExists
    End Get
  End Property

  ''' <summary>
  ''' Written only when CheckFiles finds a missing file. A later check that passes does not clear
  ''' it.
  ''' </summary>
  Private mNotFoundFileNm As String = String.Empty
  Public ReadOnly Property NotFoundFileNm() As String
    Get
      Return mNotFoundFileNm
    End Get
  End Property

  ''' <summary>
  ''' Each name is checked as a plain file directly under the startup folder. Adding a required
  ''' dependency means adding one line here.
  ''' </summary>
  Public Sub New()
    mCheckFiles.Add("lanrinia.jallator.agent.gui.xml")
    mCheckFiles.Add("lanrinia.jallator.agent.log.dll")
    mCheckFiles.Add("lanrinia.jallator.agent.xml.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.common.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.core.config.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.core.csv2csv.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.core.csv2xml.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.core.xml2csv.dll")
    mCheckFiles.Add("lanrinia.jallator.translate.manager.dll")
    mCheckFiles.Add("OBDATEC.FW.CommonProc.dll")
    mCheckFiles.Add("OBDATEC.FW.CustomException.dll")
    mCheckFiles.Add("OBDATEC.FW.DataAccess.dll")
    mCheckFiles.Add("OBDATEC.FW.DBUtil.dll")
    mCheckFiles.Add("OBDATEC.FW.frmBase.dll")
    mCheckFiles.Add("OBDATEC.FW.Logger.dll")
    mCheckFiles.Add("OBDATEC.FW.MVCCommon.dll")
    mCheckFiles.Add("OBDATEC.FW.Observers.dll")
    mCheckFiles.Add("OBDATEC.FW.SystemInfo.dll")
    mCheckFiles.Add("OBDATEC.UserControll.dll")
    mCheckFiles.Add("adodb.dll")
    mCheckFiles.Add("GrapeCity.Framework.MultiRow.v21.dll")
    mCheckFiles.Add("GrapeCity.Win.MultiRow.v60.dll")
    mCheckFiles.Add("Interop.ADODB.dll")
    mCheckFiles.Add("Interop.JRO.dll")
    mCheckFiles.Add("Microsoft.ReportViewer.Common.dll")
    mCheckFiles.Add("Microsoft.ReportViewer.ProcessingObjectModel.dll")
    mCheckFiles.Add("Microsoft.ReportViewer.WinForms.dll")
    mCheckFiles.Add("lanrinia.jallator.agent.batch.dll")
    mCheckFiles.Add("lanrinia.jallator.agent.common.dll")
    mCheckFiles.Add("lanrinia.jallator.agent.gui.dll")
    mCheckFiles.Add("OBDATEC.GV.Menu.exe.config")
    mCheckFiles.Add("OBDATEC.GV.B10100.dll")
    mCheckFiles.Add("OBDATEC.GV.B10110.dll")
    mCheckFiles.Add("OBDATEC.GV.B10120.dll")
    mCheckFiles.Add("OBDATEC.GV.B20100.dll")
    mCheckFiles.Add("OBDATEC.GV.B20110.dll")
    mCheckFiles.Add("OBDATEC.GV.B20120.dll")
    mCheckFiles.Add("OBDATEC.GV.B20130.dll")
    mCheckFiles.Add("OBDATEC.GV.B20140.dll")
    mCheckFiles.Add("OBDATEC.GV.B90100.dll")
    mCheckFiles.Add("OBDATEC.GV.B90110.dll")
    mCheckFiles.Add("OBDATEC.GV.B90120.dll")
    mCheckFiles.Add("OBDATEC.GV.B90130.dll")
    mCheckFiles.Add("OBDATEC.GV.B90140.dll")
    mCheckFiles.Add("OBDATEC.GV.B90150.dll")
    mCheckFiles.Add("OBDATEC.GV.B90160.dll")
    mCheckFiles.Add("OBDATEC.GV.C10100.dll")
    mCheckFiles.Add("OBDATEC.GV.C10110.dll")
    mCheckFiles.Add("OBDATEC.GV.C10120.dll")
    mCheckFiles.Add("OBDATEC.GV.C10130.dll")
    mCheckFiles.Add("OBDATEC.GV.C10140.dll")
    mCheckFiles.Add("OBDATEC.GV.I10100.dll")
    mCheckFiles.Add("OBDATEC.GV.I10110.dll")
    mCheckFiles.Add("OBDATEC.GV.I20100.dll")
    mCheckFiles.Add("OBDATEC.GV.I30100.dll")
    mCheckFiles.Add("OBDATEC.GV.I30110.dll")
    mCheckFiles.Add("OBDATEC.GV.I30120.dll")
    mCheckFiles.Add("OBDATEC.GV.I40100.dll")
    mCheckFiles.Add("OBDATEC.GV.I50100.dll")
    mCheckFiles.Add("OBDATEC.GV.I90100.dll")
    mCheckFiles.Add("OBDATEC.GV.I90110.dll")
    mCheckFiles.Add("OBDATEC.GV.I90120.dll")
    mCheckFiles.Add("OBDATEC.GV.I90130.dll")
    mCheckFiles.Add("OBDATEC.GV.I90140.dll")
    mCheckFiles.Add("OBDATEC.GV.I90160.dll")
    mCheckFiles.Add("OBDATEC.GV.M10100.dll")
    mCheckFiles.Add("OBDATEC.GV.M10110.dll")
    mCheckFiles.Add("OBDATEC.GV.M10120.dll")
    mCheckFiles.Add("OBDATEC.GV.M20100.dll")
    mCheckFiles.Add("OBDATEC.GV.M20110.dll")
    mCheckFiles.Add("OBDATEC.GV.M20120.dll")
    mCheckFiles.Add("OBDATEC.GV.M30100.dll")
    mCheckFiles.Add("OBDATEC.GV.M30110.dll")
    mCheckFiles.Add("OBDATEC.GV.M40100.dll")
    mCheckFiles.Add("OBDATEC.GV.M90100.dll")
    mCheckFiles.Add("OBDATEC.GV.S10100.dll")
    mCheckFiles.Add("OBDATEC.GV.S20100.dll")
    mCheckFiles.Add("OBDATEC.GV.S20110.dll")
    mCheckFiles.Add("OBDATEC.GV.S20120.dll")
    mCheckFiles.Add("OBDATEC.GV.S20130.dll")
    mCheckFiles.Add("OBDATEC.GV.S20140.dll")
    mCheckFiles.Add("OBDATEC.GV.S20150.dll")
    mCheckFiles.Add("OBDATEC.GV.S20160.dll")
    mCheckFiles.Add("OBDATEC.GV.S80100.dll")
    mCheckFiles.Add("OBDATEC.GV.S80110.dll")
    mCheckFiles.Add("OBDATEC.GV.S80120.dll")
    mCheckFiles.Add("OBDATEC.GV.S80130.dll")
  End Sub

  ''' <summary>
  ''' Sets IsAllFileExists to False and NotFoundFileNm to the path of the first missing entry, or
  ''' sets IsAllFileExists to True when every entry exists.
  ''' </summary>
  Public Sub CheckFiles()
    Dim startUpDir As String = Application.StartupPath
    Dim checkFileNm As String = String.Empty
    For Each chkfile As String In mCheckFiles
      ' Joins the folder and the name with a backslash. For example, a startup path of D:\Tools
      ' and the entry adodb.dll give D:\Tools\adodb.dll.
      checkFileNm = String.Format("{0}\{1}", startUpDir, chkfile)
      ' File.Exists throws no exception here. It returns False for a missing file, for a directory
      ' with that name, or when the path cannot be accessed, so all three count as missing.
      If System.IO.File.Exists(checkFileNm) = False Then
        mIsAllFileExists = False
        mNotFoundFileNm = checkFileNm
        ' Leaves at the first miss, so only one missing file is ever reported and the entries
        ' after it go unchecked.
        Return
      End If
    Next
    ' Reached only after every entry was found. Setting True here lets a reused instance report
    ' success once the files are restored.
    mIsAllFileExists = True
  End Sub

End Class
