/*
 * Drives one send or one receive of a document through option checks, format translation, the
 * external client and a move to backup, and returns a ResultInfo whose code shows where it
 * stopped. SendRequest translates the local file and then runs the client. ReceiveRequest runs the
 * client, takes the first file it finds in the in folder, unzips it if needed and translates it.
 * Both share rInfo_, oInfo_ and requestKind_ with DoTranslatorProc, DoBizXProc and DoMoveDocument,
 * so these fields must be set before those helpers run. The request stops at the first step whose
 * code is no longer A000, and most exits move the input file to the backup folder.
 */
namespace lanrinia.jallator.agent.batch
{
    using System;
    using System.Text;
    using System.IO;
    using System.Diagnostics;
    using System.Xml.Serialization;

    using lanrinia.jallator.translate.common.department.v1_0.utility;
    using lanrinia.jallator.translate.manager;
    using Ionic.Zip;



    public class TransferDocument
    {

        /// <summary>
        /// Replaced by the ResultInfo that CommonProcs returns from its checks, then updated in
        /// place by the helper methods.
        /// </summary>
        private ResultInfo rInfo_ = new ResultInfo();
        private OptionInfo oInfo_ = new OptionInfo();
        private TranslatorResultInfo tranRet_ = new TranslatorResultInfo();
        /// <summary>
        /// Holds Send or Receive. It chooses the client mode in BizXProcs.Exec and which folder
        /// checks DoBizXProc makes.
        /// </summary>
        private string requestKind_;

        public string RequestKind
        {
            set { this.requestKind_ = value; }
        }

        public ResultInfo RInfo
        {
            get { return this.rInfo_; }
        }

        public OptionInfo OInfo
        {
            get { return this.oInfo_; }
        }


        /// <summary>
        /// Returns at the first failing step, but attempts the backup move of the input file on
        /// every return.
        /// </summary>
        public ResultInfo SendRequest(string dataType, string gln, string sendFilePath)
        {
            CommonProcs.putLog("AGENT ①ファイル送信処理スタート");
            CommonProcs cProc;

            CommonProcs.putLog("AGENT ②送信対象 = 1：" + dataType + " - 2：" +  gln +" - 3：" +  sendFilePath);


            

            //オプションのチェック
            this.requestKind_ = ConstantValue.SendKind;
            this.InitResult();
            cProc = new CommonProcs();
            cProc.OInfo.DataType = dataType;
            cProc.OInfo.GLN = gln;
            cProc.OInfo.InputFile = sendFilePath;
            // SetSendOption fills in the remaining options. oInfo_ is taken from cProc only after
            // that, so the helpers see the completed settings.
            cProc.SetSendOption();
            this.oInfo_ = cProc.OInfo;
            // The ResultInfo from DoJudge replaces the one that InitResult reset, and anything
            // other than A000 stops the send here.
            this.rInfo_ = cProc.DoJudge(this.requestKind_);
            if (!this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                CommonProcs.putLog("AGENT ERROR (送信オプションのチェックエラ－有り ⇒ 処理中止)");
                this.DoMoveDocument();
                return this.rInfo_;
            }
            

            //Translator
            CommonProcs.putLog(string.Format("AGENT ③「CSV ⇒ XML」Translator処理開始[Input={0}][Output={1}]", this.oInfo_.InputFile, this.oInfo_.OutputFile));
            // A translation failure sets a T code in rInfo_, and this check catches it.
            this.DoTranslatorProc();
            if (!this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                CommonProcs.putLog("AGENT ERROR (「CSV ⇒ XML」Translator失敗 ⇒ 処理中止)");
                this.DoMoveDocument();
                return this.rInfo_;
            }


            //BizX
            CommonProcs.putLog("AGENT ④BizXでの送信処理の実行");
            // DoBizXProc sets a B code for any exit code other than 1, or it sets A110 or A999.
            this.DoBizXProc();
            if (this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                CommonProcs.putLog("AGENT ⑤ファイル送信処理正常終了");
            }
            else if (this.rInfo_.ReturnCode.Equals(ConstantValue.BizXCodeNothing))
            {
                CommonProcs.putLog("AGENT ERROR (送信ファイルなし ⇒ 処理中止)");
            }
            else
            {
                CommonProcs.putLog("AGENT ERROR (BizXでの送信処理失敗 ⇒ 処理中止)");
            }

            //送信で利用したファイルをバックアップフォルダに移動後、プログラムを終了する
            this.DoMoveDocument();
            return this.rInfo_;
        }



        /// <summary>
        /// Unlike sending, a failed server check or a failed client run returns without moving
        /// anything, because no input file has been chosen yet.
        /// </summary>
        public ResultInfo ReceiveRequest(string dataType, string gln, string recieveFolderPath)
        {

            CommonProcs.putLog("AGENT ①ファイル受信処理スタート");
            CommonProcs.putLog("AGENT ②受信対象 = 1：" + gln + " - 2：" + recieveFolderPath);

            //オプションのチェック
            this.requestKind_ = ConstantValue.ReceiveKind;
            this.InitResult();
            CommonProcs cProc = new CommonProcs();
            cProc.OInfo.DataType = dataType;
            cProc.OInfo.GLN = gln;
            cProc.OInfo.OutputFolder = recieveFolderPath;
            // Only the server settings are prepared here. SetReceiveOption runs later, once the
            // received file is known.
            cProc.SetServerInfo();
            this.oInfo_ = cProc.OInfo;
            this.rInfo_ = cProc.DoServerJudge();
            if (!this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                CommonProcs.putLog("AGENT ERROR (受信サ－バＩＤのチェックエラ－有り ⇒ 処理中止)");
                return this.rInfo_;
            }

            //BizX
            CommonProcs.putLog("AGENT ③BizXでの受信処理の実行");
            this.DoBizXProc();
            bool skipJudge = false;
            // B000 means the client had nothing to receive. Processing still goes on so a file
            // already waiting in the in folder is translated. If the check after the run changed
            // the code to A210, it is no longer B000 and the request stops in the error branch.
            if (this.rInfo_.ReturnCode.Equals(ConstantValue.BizXCodeNothing))
            {
                skipJudge = true;
            }
            else if (!this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                CommonProcs.putLog("AGENT ERROR (BizXでの受信処理失敗 ⇒ 処理中止)");
                return this.rInfo_;
            }

            //変換で利用するファイルをバックアップフォルダに移動
            try
            {
                // Only the first file is handled per call; any others stay in the in folder.
                string[] fileArray = Directory.GetFiles(this.oInfo_.BaseDirectory + ConstantValue.ReceiveFolder);
                if (fileArray.Length > 0)
                {
                    cProc.OInfo.InputFile = fileArray[0];

                    //受信ファイル発見後に拡張子zipであったならば、
                    cProc.OInfo.InputFile = this.ExtractFile(cProc.OInfo.InputFile);

                    //移動先のフルパスを生成する
                    string fName = Path.GetFileName(cProc.OInfo.InputFile);
                    cProc.OInfo.MoveFile = this.oInfo_.BaseDirectory + ConstantValue.MoveFolder + "\\" + fName;

                    string[] tmpStrs = fName.Split('.');
                    // The data type is the text before the first dot, so INV.123.xml gives INV and
                    // a name without a dot is used whole.
                    this.oInfo_.DataType = tmpStrs[0];
                }
                else
                {
                    // An empty input means no file was found, so DoMoveDocument does nothing and
                    // DoJudge's result decides the outcome.
                    cProc.OInfo.InputFile = string.Empty;
                }
            }
            catch (Exception ex)
            {
                // Reached when the folder read fails or ExtractFile throws ZipException. The path
                // reached so far, such as the zip itself when extraction failed, is given to the
                // backup move.
                CommonProcs.putLog("AGENT ERROR 受信ファイルの存在確認時に予期せぬ例外が発生しました。");
                this.PutException(ex);
                this.rInfo_.ReturnCode = AgentErrorEnum.A999.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A999.errorMessage_;


                //移動先のフルパスを生成する
                string fName = Path.GetFileName(cProc.OInfo.InputFile);
                cProc.OInfo.MoveFile = this.oInfo_.BaseDirectory + ConstantValue.MoveFolder + "\\" + fName;

                //受信で利用したファイルをバックアップフォルダに移動後、プログラムを終了する
                this.DoMoveDocument();

                return this.rInfo_;
            }

            
            //Translator
            cProc.SetReceiveOption();
            // oInfo_ is refreshed after SetReceiveOption so the helpers below see the options it
            // set.
            this.oInfo_ = cProc.OInfo;
            this.rInfo_ = cProc.DoJudge(this.requestKind_);
            if (!this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                // With no file received and none waiting, the failed check is logged as
                // information rather than as an error.
                if (skipJudge)
                {
                    CommonProcs.putLog("AGENT INFO (受信ファイルなし、未処理ファイルなし ⇒ 処理中止)");
                }
                else
                {
                    CommonProcs.putLog("AGENT ERROR (受信オプションのチェックエラ－有り ⇒ 処理中止)");
                }

                //受信で利用したファイルをバックアップフォルダに移動後、プログラムを終了する
                this.DoMoveDocument();
                return this.rInfo_;
            }

            CommonProcs.putLog(string.Format("AGENT ④「XML ⇒ CSV」Translator処理開始[Input={0}][Output={1}]", this.oInfo_.InputFile, this.oInfo_.OutputFile));
            this.DoTranslatorProc();
            if (this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                if (skipJudge)
                {
                    CommonProcs.putLog("AGENT ⑤受信ファイルなし、未処理ファイル変換正常終了");
                }
                else
                {
                    CommonProcs.putLog("AGENT ⑤ファイル受信処理正常終了");
                }
                // Only on success does the caller get the produced file through ReceiveFile.
                this.rInfo_.ReceiveFile = this.oInfo_.OutputFileBmsol;
            }
            else
            {
                CommonProcs.putLog("AGENT ERROR (XML ⇒ CSV」Translator失敗 ⇒ 処理中止)");
            }




            //受信で利用したファイルをバックアップフォルダに移動後、プログラムを終了する
            this.DoMoveDocument();

            return this.rInfo_;
        }

        /// <summary>
        /// Deletes any old output first so a leftover file is not taken as this run's result. A
        /// non-zero translator code becomes T plus at least three digits, so 5 gives T005 and -1
        /// gives T-001.
        /// </summary>
        public void DoTranslatorProc()
        {
            if (File.Exists(this.oInfo_.OutputFile))
            {
                File.Delete(this.oInfo_.OutputFile);
            }

            TranslatorManager tm = new TranslatorManager(this.oInfo_.TranslatorHome + ConstantValue.TranslatorConfigFile);
            // int.Parse throws on a non-numeric TranslateId, and the exception is not caught here.
            this.tranRet_ = tm.Translate(int.Parse(this.oInfo_.TranslateId), this.oInfo_.InputFile, this.oInfo_.OutputFile);

            if (this.tranRet_.ReturnCode != 0)
            {
                this.rInfo_.ReturnCode = ConstantValue.TranslatorInitial + string.Format("{0:000}", this.tranRet_.ReturnCode);
                this.rInfo_.ErrorMessage = this.tranRet_.ErrorMessage;
                string msg =
                    string.Format("AGENT ERROR Translator失敗 [返り値={0}][メッセージ={1}]", this.rInfo_.ReturnCode, this.rInfo_.ErrorMessage);
                CommonProcs.putLog(msg);
            }
        }

        public void DoBizXProc()
        {
            // The in folder is counted before the run so the receive check below can tell whether
            // a file arrived. The count is taken when sending too.
            int cnt = Directory.GetFiles(this.oInfo_.BaseDirectory + ConstantValue.ReceiveFolder).Length;
            int returnCode = -1;
            try
            {
                BizXProcs bzp = new BizXProcs();
                returnCode = bzp.Exec(this.requestKind_, this.oInfo_);
            }
            catch (Exception ex)
            {
                // A launch failure, such as an unset environment variable, gives A999 and skips
                // the folder checks.
                this.rInfo_.ReturnCode = AgentErrorEnum.A999.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A999.errorMessage_;
                CommonProcs.putLog(string.Format("AGENT ERROR (BizX実行時に予期せぬエラーが発生しました[Exception={0}])", ex.Message));
                return;
            }

            // Exit code 1 leaves the code as it was, which is normally A000.
            if(returnCode == ConstantValue.BizXCodeOK)
            {
                CommonProcs.putLog(string.Format("AGENT INFO (BizX処理正常終了 [返り値={0}])", returnCode));
            }
            else
            {
                // Other exit codes become B plus at least three digits, so 0 gives B000 and 12
                // gives B012. The message is looked up in ErrorMessege.hs_ under a key such as
                // Receive_B012, and if the key is absent the previous message is kept.
                this.rInfo_.ReturnCode = ConstantValue.BizXInitial + string.Format("{0:000}", returnCode);
                string key = this.requestKind_ + "_" + this.rInfo_.ReturnCode;
                if (ErrorMessege.hs_.Contains(key))
                {
                    this.rInfo_.ErrorMessage = (string)ErrorMessege.hs_[key];
                }

                CommonProcs.putLog(string.Format("AGENT INFO (BizX処理異常終了 [返り値={0}][メッセージ={1}])", returnCode, this.rInfo_.ErrorMessage));
            }

            //BizX処理後の挙動チェック
            if(this.requestKind_.Equals(ConstantValue.SendKind))
            {
                string confirmFilePath = null;

                switch (returnCode)
                {
                    case 0: //※特殊ケースNothing EDIFILEを作成した跡に、送信ファイルが存在しない
                        //outにファイルが存在しないことを確認。もしファイルが存在すれば、循環ループになる
                        //さらに言えば、out以外の作業フォルダにファイルが残骸が残ってしまう
                        confirmFilePath = Path.Combine(this.oInfo_.BaseDirectory + ConstantValue.SendFolder, Path.GetFileName(this.oInfo_.OutputFile));
                        if(File.Exists(confirmFilePath))
                        {
                            this.rInfo_.ReturnCode = AgentErrorEnum.A110.errorCode_;
                            this.rInfo_.ErrorMessage = AgentErrorEnum.A110.errorMessage_;
                            CommonProcs.putLog("AGENT ERROR (BizX送信ファイルなし、outにファイルが存在する)");
                        }

                        //outokにファイルが存在してしまうと、送信ファイルが存在しないとき勝手に受信される
                        //ファイル暗号化などの処理により、処理が遅くなり受信されるケースがある
                        confirmFilePath = Path.Combine(this.oInfo_.BaseDirectory + ConstantValue.SendOkFolder, Path.GetFileName(this.oInfo_.OutputFile));
                        if (File.Exists(confirmFilePath))
                        {
                            this.rInfo_.ReturnCode = AgentErrorEnum.A110.errorCode_;
                            this.rInfo_.ErrorMessage = AgentErrorEnum.A110.errorMessage_;
                            CommonProcs.putLog("AGENT ERROR (BizX送信ファイルなし、outokにファイルが存在する)");
                        }
                        break;

                    case 1: //※特殊ケースNormal EDIFILEを作成した跡に、送信ファイルが存在しない
                        //outokにファイルが存在することを確認。もしファイルが存在しないならば、受信側が未受信で終わってしまう
                        confirmFilePath = Path.Combine(this.oInfo_.BaseDirectory + ConstantValue.SendOkFolder, Path.GetFileName(this.oInfo_.OutputFile));
                        if (!File.Exists(confirmFilePath))
                        {
                            this.rInfo_.ReturnCode = AgentErrorEnum.A110.errorCode_;
                            this.rInfo_.ErrorMessage = AgentErrorEnum.A110.errorMessage_;
                            CommonProcs.putLog("AGENT ERROR (BizX送信成功、outokにファイルが存在しない)");
                        }
                        break;
                }
            }
            else
            {
                // The receive checks compare the in folder count before and after the run. With
                // exit code 0 the count must not change, and with exit code 1 it must change.
                int cnt2 = Directory.GetFiles(this.oInfo_.BaseDirectory + ConstantValue.ReceiveFolder).Length;

                switch (returnCode)
                {
                    case 0: //※特殊ケースNothing 未受信ファイルを作成した跡に、受信ファイルが存在しない
                        //inにファイルが増えていないことを確認。もしファイルが存在すれば、循環ループになる
                        if (cnt2 != cnt)
                        {
                            this.rInfo_.ReturnCode = AgentErrorEnum.A210.errorCode_;
                            this.rInfo_.ErrorMessage = AgentErrorEnum.A210.errorMessage_;
                            CommonProcs.putLog("AGENT ERROR (BizX受信ファイルなし、Inフォルダの件数増加)");
                        }
                        break;

                    case 1: //※特殊ケースNormal 受信ファイルが作成されなかった
                        if (cnt2 == cnt)
                        {
                            this.rInfo_.ReturnCode = AgentErrorEnum.A210.errorCode_;
                            this.rInfo_.ErrorMessage = AgentErrorEnum.A210.errorMessage_;
                            CommonProcs.putLog("AGENT ERROR (BizX受信成功、Inフォルダの件数変わらず)");
                        }
                        break;
                }

            }
        }

        /// <summary>
        /// Resets the current rInfo_ object to success with no received file.
        /// </summary>
        public void InitResult()
        {
            this.rInfo_.ReturnCode = AgentErrorEnum.A000.errorCode_;
            this.rInfo_.ErrorMessage = AgentErrorEnum.A000.errorMessage_;
            this.rInfo_.ReceiveFile = string.Empty;
        }


        /// <summary>
        /// Moves InputFile to MoveFile, creating the backup folder if needed and replacing any
        /// existing backup of the same name. Nothing happens when InputFile is empty or the file is
        /// already gone.
        /// </summary>
        public void DoMoveDocument()
        {
            string inFilePath = this.oInfo_.InputFile;
            string moveFilePath = this.oInfo_.MoveFile;
            string moveDirPath = Path.GetDirectoryName(this.oInfo_.MoveFile);

            if (!string.IsNullOrEmpty(inFilePath))
            {

                if (!Directory.Exists(moveDirPath))
                {
                    Directory.CreateDirectory(moveDirPath);
                }

                if (File.Exists(inFilePath))
                {
                    if (File.Exists(moveFilePath))
                    {
                        File.Delete(moveFilePath);
                    }
                    File.Move(inFilePath, moveFilePath);
                }
            }

        }


        /// <summary>
        /// Logs the message and then each stack trace line separately, then recurses into the inner
        /// exception, so the whole chain appears in the log.
        /// </summary>
        private void PutException(Exception ex)
        {
            CommonProcs.putLog(ex.Message);
            foreach(string str in ex.StackTrace.Split(new String[1] {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
            {
                CommonProcs.putLog(str);
            }

            if(ex.InnerException != null)
            {
                this.PutException(ex.InnerException);
            }
        }

        //受信したファイルが拡張子.zipだったら
        private string ExtractFile(string filePath)
        {

            // Returns the input path unchanged for a non-zip file. For a zip, it returns the path
            // of the extracted file and deletes the zip.
            string ret = filePath;
            
            //拡張子は.zipか。大文字でも正しい文字列を返す
            string extension = Path.GetExtension(ret).ToLower();
            if (extension == ".zip")
            {
                try
                {
                    CommonProcs.putLog(string.Format("AGENT INFO 圧縮ファイル発見[target={0}]", filePath));

                    //ZIPファイルの拡張子を除き、通りすがりのEDIファイル拡張子にする
                    using (ZipFile zf = ZipFile.Read(filePath, new ReadOptions { Encoding = Encoding.UTF8 }))
                    {
                        // Each entry is extracted into the zip's own folder, then renamed to the
                        // zip's name without .zip, so in\INV.xml.zip with entry data.xml becomes
                        // in\INV.xml. With several entries, each one replaces the previous, so the
                        // last one is returned.
                        zf.ExtractExistingFile = ExtractExistingFileAction.OverwriteSilently;
                        foreach (ZipEntry entry in zf)
                        {
                            string dirPath = Path.GetDirectoryName(filePath);
                            string srcFilePath = Path.Combine(dirPath, entry.FileName);
                            string dirFullPath = Path.GetFullPath(dirPath).TrimEnd(Path.DirectorySeparatorChar) + Path.DirectorySeparatorChar;
                            // An entry that resolves outside the folder, such as ..\x.xml, is
                            // refused before extraction. The trailing separator stops a sibling
                            // folder such as in2 from passing the prefix test.
                            if (!Path.GetFullPath(srcFilePath).StartsWith(dirFullPath, StringComparison.OrdinalIgnoreCase))
                            {
                                throw new IOException(string.Format("ZIP内のファイルパスが展開先フォルダの外を指しています。[entry={0}]", entry.FileName));
                            }
                            string dstFilePath = Path.Combine(dirPath, Path.GetFileNameWithoutExtension(filePath));
                            CommonProcs.putLog(string.Format("AGENT INFO 圧縮ファイル展開[src={0}][dst={1}]", srcFilePath, dstFilePath));
                            if (File.Exists(dstFilePath))
                            {
                                File.Delete(dstFilePath);
                            }
                            entry.Extract(dirPath);
                            File.Move(srcFilePath, dstFilePath);
                            ret = dstFilePath;
                        }
                    }
                }
                catch (Exception e)
                {
                    // Any failure, including the path check above, is rethrown as ZipException,
                    // and the zip is left in place.
                    throw new ZipException("  ZIP解凍時にエラーが発生しました。ファイルがZIP形式ではありません。", e);
                }

                //圧縮ファイルは削除する
                File.Delete(filePath);
            }

            return ret;
        }

    }
}
