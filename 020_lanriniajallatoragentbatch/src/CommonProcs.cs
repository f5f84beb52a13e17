/*
 * Drives one agent batch run. The constructor resolves the client, translator, base and agent
 * directories from BizXProcs and the serializer configuration, then deletes aged files from the
 * bkup, log, proc and work folders and runs an external Java cleaner, blocking until it exits.
 * Callers then fill OInfo and call SetSendOption or SetReceiveOption to derive the translator ID,
 * party and server IDs, and the output and backup paths. They validate the result with DoJudge or
 * DoServerJudge, which write codes into the single shared RInfo. TranslatorEnum pairs each
 * document type with separate send and receive translator IDs, and putLog appends timestamped
 * lines to a daily log.
 */
namespace lanrinia.jallator.agent.batch
{
    using System;
    using System.Diagnostics;
    using System.IO;
    using System.Reflection;
    using System.Text;
    using System.Xml.Serialization;
    using lanrinia.jallator.agent.batch.config;
    using lanrinia.jallator.agent.batch.config.gc;

    /// <summary>
    /// 処理クラス(処理の流れを規定)
    /// </summary>
    public class CommonProcs
    {
        /// <summary>
        /// Created in the constructor and loaded from the BizX client home; it answers the base
        /// directory, document type, party ID and server ID lookups used by the option setters.
        /// </summary>
        private SerializerConfig sc_;

        /// <summary>
        /// One result object that DoJudge and DoServerJudge reset, overwrite and return on every
        /// call, so a caller holding an earlier return value sees it change.
        /// </summary>
        private ResultInfo rInfo_ = new ResultInfo();
        /// <summary>
        /// 結果情報
        /// </summary>
        public ResultInfo RInfo
        {
            get
            {
                return this.rInfo_;
            }
            set
            {
                this.rInfo_ = value;
            }
        }

        /// <summary>
        /// Option state shared by every method here. The constructor fills the directory fields.
        /// DataType, GLN, InputFile and OutputFolder are not set in this class, so they must come
        /// from the caller. The Set*Option methods derive TranslateId, PartyId, ServerId and the
        /// file paths from those values.
        /// </summary>
        private OptionInfo oInfo_ = new OptionInfo();
        /// <summary>
        /// オプション情報
        /// </summary>
        public OptionInfo OInfo
        {
            get
            {
                return this.oInfo_;
            }
            set
            {
                this.oInfo_ = value;
            }
        }

        /// <summary>
        /// Steps depend on order: the configuration is loaded from BizxClientHome before
        /// GetBaseDirectory is asked, and CleaningFileJudge runs last because it builds its folder
        /// paths from BaseDirectory and CurrentDirectory. Exceptions from loading, deleting files
        /// or starting Java are not caught here, so they escape construction.
        /// </summary>
        public CommonProcs()
        {
            // BizXHome, BaseDirectory取得
            this.oInfo_.BizxClientHome = BizXProcs.BIZX_CLIENT_HOME;
            // Resolves the sibling Translator folder: for a client home of C:\bizx\client, Combine
            // gives C:\bizx\client\../Translator and GetFullPath normalises that to
            // C:\bizx\Translator.
            this.oInfo_.TranslatorHome = Path.GetFullPath(Path.Combine(BizXProcs.BIZX_CLIENT_HOME, "../Translator"));

            // A new SerializerConfig is made for each CommonProcs, so every instance reads the
            // configuration afresh.
            sc_ = new SerializerConfig();

            // Called before GetBaseDirectory below, which reads from this same SerializerConfig
            // instance.
            sc_.GetXmlElement(this.oInfo_.BizxClientHome);

            this.oInfo_.BaseDirectory = sc_.GetBaseDirectory();
            // Folder of the running agent assembly; the log, proc and work cleanup paths are built
            // under it.
            this.oInfo_.CurrentDirectory = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);
            // Runs on every construction, so each new CommonProcs deletes aged files and waits for
            // the Java cleaner to exit before the constructor returns.
            this.CleaningFileJudge();
        }

        /// <summary>
        /// Static, so every instance and thread in this process shares it; it serialises appends to
        /// the log file but does not coordinate with other processes.
        /// </summary>
        private static readonly object logLock_ = new object();

        /// <summary>
        /// ログ出力 (エージェントのフォルダ\log\agent_yyyyMMdd.log に1行追記。書けなくても処理は続行)
        /// </summary>
        /// <param name="msg">メッセージ</param>
        public static void putLog(string msg)
        {
            // Every failure (building the path, creating the folder, writing) is swallowed, so
            // logging cannot abort the batch; a lost message leaves no trace.
            try
            {
                // Plain string concatenation, so any separator between the assembly folder and the
                // log subfolder has to be part of ConstantValue.TranslatorLog. CreateDirectory
                // does nothing when the folder already exists.
                string dir = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location) + ConstantValue.TranslatorLog;
                Directory.CreateDirectory(dir);
                lock (logLock_)
                {
                    // Each entry is a millisecond timestamp, a tab, the message and a newline,
                    // appended as UTF-8. The file name takes the current day, so entries from
                    // different days land in different files.
                    File.AppendAllText(Path.Combine(dir, "agent_" + DateTime.Now.ToString("yyyyMMdd") + ".log"),
                        DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss.fff") + "\t" + msg + Environment.NewLine, Encoding.UTF8);
                }
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// 送信オプションのセット
        /// </summary>
        public void SetSendOption()
        {
            // S+ユニークTxNoに変更
            this.SetSendTranslator(this.sc_.GetDocumentType(this.oInfo_.DataType,this.oInfo_.GLN));

            // パーティID、サーバID取得
            this.SetServerInfo();

            // PartyId used in the output name is valid here only because SetServerInfo has already
            // run above. A TranslateId left empty for an unmapped document type is not caught
            // here; DoJudge reports it as A104.
            string kind = ".U";
            string outFile;
            string bkupFile;
            string bkupFileName;
            string bkupFolderName;

            // 出力ファイル名設定
            outFile = kind +
                DateTime.Now.ToString("yyyyMMddHHmmss") +
                ".xml";

            // Output goes under the out folder of the configured base directory and is named by
            // data type and party ID. For example, BaseDirectory D:\base, DataType ORD and PartyId
            // P1 yield D:\base\out\ORD.P1.U<yyyyMMddHHmmss>.xml. The timestamp has one-second
            // resolution, so two calls within the same second produce the same path.
            this.oInfo_.OutputFile = this.oInfo_.BaseDirectory +
                            "\\out\\" +
                            this.oInfo_.DataType + "." +
                            this.oInfo_.PartyId +
                            outFile;

            // バックアップファイル名
            bkupFileName = Path.GetFileName(this.oInfo_.InputFile);
            // The backup path is the input file's own folder plus bkup: C:\in\a.xml becomes
            // C:\in\bkup\a.xml. For a bare file name, GetDirectoryName returns an empty string,
            // which gives \bkup\a.xml.
            bkupFolderName = Path.GetDirectoryName(this.oInfo_.InputFile);
            bkupFile = bkupFolderName + "\\bkup\\" + bkupFileName;

            // Only the target path is recorded; no file is moved here.
            this.oInfo_.MoveFile = bkupFile;

        }

        /// <summary>
        /// 受信オプションのセット
        /// </summary>
        public void SetReceiveOption()
        {
            // The receive direction maps the configured document type to a Dep_* translator ID; an
            // unmapped type leaves TranslateId empty, which DoJudge reports as A205. SetServerInfo
            // is not called on this path.
            this.SetReceiveTranslator(this.sc_.GetDocumentType(this.oInfo_.DataType, this.oInfo_.GLN));

            // Unlike the send side, the name uses GLN instead of PartyId, ends in .csv and goes
            // into the caller's OutputFolder. For example, OutputFolder E:\recv, DataType ORD and
            // GLN 123 yield E:\recv\ORD.123.U<yyyyMMddHHmmss>.csv for OutputFile and
            // ORD.123.U<yyyyMMddHHmmss>.csv for OutputFileBmsol. Both names carry the same
            // timestamp because outFile is built once.
            string kind = ".U";
            string outFile;

            // 出力ファイル名設定
            outFile = kind +
                System.DateTime.Now.ToString("yyyyMMddHHmmss") + 
                ".csv";

            // SJIS形式
            this.oInfo_.OutputFile = this.oInfo_.OutputFolder +
                "\\" +
                this.oInfo_.DataType + "." +
                this.oInfo_.GLN +
                outFile;

            // DTNA形式
            this.oInfo_.OutputFileBmsol = this.oInfo_.DataType + "." +
                this.oInfo_.GLN +
                outFile;
        }

        /// <summary>
        /// サーバ情報セット
        /// </summary>
        public void SetServerInfo()
        {
            // Both lookups are keyed by GLN, so GLN must be set first. SetSendOption calls this
            // itself, while on the receive side the ServerId checked by DoServerJudge is filled in
            // this class only by calling this method.
            this.oInfo_.PartyId = this.sc_.GetPartyId(this.oInfo_.GLN);
            this.oInfo_.ServerId = this.sc_.GetServerId(this.oInfo_.GLN);
        }

        /// <summary>
        /// 共通存在判定メソッド
        /// </summary>
        /// <param name="kind">Send ：送信チェック
        /// Receive : 受信チェック
        /// null　: サーバーチェック</param>
        /// <returns></returns>
        public ResultInfo DoJudge(string kind)
        {
            // The result is reset to success before checking, so nothing from an earlier call
            // leaks into this one. Each check below fires only while the code is still A000, so
            // the first failing check wins: with both DataType and GLN empty, the result is A101,
            // not A102.
            this.rInfo_.ReturnCode = AgentErrorEnum.A000.errorCode_;
            this.rInfo_.ErrorMessage = AgentErrorEnum.A000.errorMessage_;

            // The comparison is case-sensitive, so a value such as "send" falls through to the
            // A999 branch.
            if (kind.Equals("Send"))
            {
                if (string.IsNullOrEmpty(this.oInfo_.DataType) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A101.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A101.errorMessage_ ;
                }
                if (string.IsNullOrEmpty(this.oInfo_.GLN) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A102.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A102.errorMessage_ ;
                }
                if (string.IsNullOrEmpty(this.oInfo_.InputFile) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A103.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A103.errorMessage_;
                }
                // TranslateId, OutputFile and ServerId are derived by SetSendOption, so judging
                // before that call reports A104 even when every caller-supplied value is present.
                if (string.IsNullOrEmpty(this.oInfo_.TranslateId) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A104.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A104.errorMessage_;
                }
                if (string.IsNullOrEmpty(this.oInfo_.OutputFile) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A105.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A105.errorMessage_;
                }
                if (string.IsNullOrEmpty(this.oInfo_.ServerId) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A106.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A106.errorMessage_;
                }
            }
            else if (kind.Equals("Receive"))
            {
                // A missing input file yields B000 instead of an AgentErrorEnum code, because
                // "{0:000}" pads 0 to "000". The message is looked up in ErrorMessege.hs_ under
                // Receive_B000; if that key were absent, the A000 message set above would remain.
                if (string.IsNullOrEmpty(this.oInfo_.InputFile) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = "B" + string.Format("{0:000}",0);
                    string code = "Receive_" + this.rInfo_.ReturnCode;
                    if (ErrorMessege.hs_.Contains(code))
                    {
                        this.rInfo_.ErrorMessage = (string)ErrorMessege.hs_[code];
                    }
                }
                if (string.IsNullOrEmpty(this.oInfo_.TranslateId) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A205.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A205.errorMessage_;
                }
                if (string.IsNullOrEmpty(this.oInfo_.OutputFile) &&
                    this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
                {
                    this.rInfo_.ReturnCode = AgentErrorEnum.A207.errorCode_;
                    this.rInfo_.ErrorMessage = AgentErrorEnum.A207.errorMessage_;
                }

                // Copied whatever the outcome of the checks, so the receive result always carries
                // the data type that was judged, even when it is empty.
                this.rInfo_.ReceiveDataType = this.OInfo.DataType;

            }
            else
            {
                // Any kind other than exactly Send or Receive ends here.
                this.rInfo_.ReturnCode = AgentErrorEnum.A999.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A999.errorMessage_;
            }
            // Returns the shared rInfo_ instance itself, the same object exposed by RInfo.
            return rInfo_;
        }

        /// <summary>
        /// 受信情報リスト判定メソッド
        /// </summary>
        /// <returns></returns>
        public ResultInfo DoServerJudge()
        {
            // Uses the same first-failure-wins pattern as DoJudge with its own codes: missing GLN
            // gives A202, missing OutputFolder gives A203 and missing ServerId gives A204. The
            // result is reset first, so stale codes never survive.
            this.rInfo_.ReturnCode = AgentErrorEnum.A000.errorCode_;
            this.rInfo_.ErrorMessage = AgentErrorEnum.A000.errorMessage_;

            if (string.IsNullOrEmpty(this.oInfo_.GLN) &&
                this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                this.rInfo_.ReturnCode = AgentErrorEnum.A202.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A202.errorMessage_;
            }
            if (string.IsNullOrEmpty(this.oInfo_.OutputFolder) &&
                this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                this.rInfo_.ReturnCode = AgentErrorEnum.A203.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A203.errorMessage_;
            }
            if (string.IsNullOrEmpty(this.oInfo_.ServerId) &&
                this.rInfo_.ReturnCode.Equals(AgentErrorEnum.A000.errorCode_))
            {
                this.rInfo_.ReturnCode = AgentErrorEnum.A204.errorCode_;
                this.rInfo_.ErrorMessage = AgentErrorEnum.A204.errorMessage_;
            }
            return rInfo_;
        }

        /// <summary>
        /// S+ユニークTxNoを取得
        /// </summary>
        public void SetSendTranslator(string docType)
        {
            // Cleared first so that an unknown or null docType leaves an empty ID instead of one
            // from an earlier call; DoJudge turns that empty ID into A104.
            this.oInfo_.TranslateId = string.Empty;
            // Only Cus_* entries are consulted here. They share their docType strings with the
            // Dep_* entries, so direction alone picks the ID: Purchase_Order gives 17 here and 02
            // in SetReceiveTranslator. Each docType appears once in the Cus_* set, so at most one
            // branch matches.
            if (TranslatorEnum.Cus_CatalogItem.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_CatalogItem.translatorId_;
            }
            else if (TranslatorEnum.Cus_Pur_Replenishment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Pur_Replenishment.translatorId_;
            }
            else if (TranslatorEnum.Cus_Pur_Order.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Pur_Order.translatorId_;
            }
            else if (TranslatorEnum.Cus_Pur_Shipment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Pur_Shipment.translatorId_;
            }
            else if (TranslatorEnum.Cus_Pur_Receiving.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Pur_Receiving.translatorId_;
            }
            else if (TranslatorEnum.Cus_Con_Replenishment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Con_Replenishment.translatorId_;
            }
            else if (TranslatorEnum.Cus_Con_Order.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Con_Order.translatorId_;
            }
            else if (TranslatorEnum.Cus_Con_Shipment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Con_Shipment.translatorId_;
            }
            else if (TranslatorEnum.Cus_Con_Receiving.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Con_Receiving.translatorId_;
            }
            else if (TranslatorEnum.Cus_Purchase.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Purchase.translatorId_;
            }
            else if (TranslatorEnum.Cus_Payment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Payment.translatorId_;
            }
            else if (TranslatorEnum.Cus_SalesData.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_SalesData.translatorId_;
            }
            else if (TranslatorEnum.Cus_Inventory.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Inventory.translatorId_;
            }
            else if (TranslatorEnum.Cus_PriceTag.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_PriceTag.translatorId_;
            }
            else if (TranslatorEnum.Cus_InventoryForecast.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_InventoryForecast.translatorId_;
            }
            else if (TranslatorEnum.Cus_SalesDataItem.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_SalesDataItem.translatorId_;
            }
            else if (TranslatorEnum.Cus_Pur_Return.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Pur_Return.translatorId_;
            }
            else if (TranslatorEnum.Cus_Con_Return.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_Con_Return.translatorId_;
            }
            else if (TranslatorEnum.Cus_InventoryTransfer.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Cus_InventoryTransfer.translatorId_;
            }
        }

        /// <summary>
        /// R+ユニークTxNoを取得
        /// </summary>
        public void SetReceiveTranslator(string docType)
        {
            // Mirrors SetSendTranslator over the Dep_* entries only; it is reset to empty first so
            // that an unmatched docType yields an empty ID, which DoJudge reports as A205.
            this.oInfo_.TranslateId = string.Empty;
            if (TranslatorEnum.Dep_CatalogItem.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_CatalogItem.translatorId_;
            }
            else if (TranslatorEnum.Dep_Pur_Replenishment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Pur_Replenishment.translatorId_;
            }
            else if (TranslatorEnum.Dep_Pur_Order.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Pur_Order.translatorId_;
            }
            else if (TranslatorEnum.Dep_Pur_Shipment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Pur_Shipment.translatorId_;
            }
            else if (TranslatorEnum.Dep_Pur_Receiving.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Pur_Receiving.translatorId_;
            }
            else if (TranslatorEnum.Dep_Con_Replenishment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Con_Replenishment.translatorId_;
            }
            else if (TranslatorEnum.Dep_Con_Order.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Con_Order.translatorId_;
            }
            else if (TranslatorEnum.Dep_Con_Shipment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Con_Shipment.translatorId_;
            }
            else if (TranslatorEnum.Dep_Con_Receiving.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Con_Receiving.translatorId_;
            }
            else if (TranslatorEnum.Dep_Purchase.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Purchase.translatorId_;
            }
            else if (TranslatorEnum.Dep_Payment.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Payment.translatorId_;
            }
            else if (TranslatorEnum.Dep_SalesData.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_SalesData.translatorId_;
            }
            else if (TranslatorEnum.Dep_Inventory.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Inventory.translatorId_;
            }
            else if (TranslatorEnum.Dep_PriceTag.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_PriceTag.translatorId_;
            }
            else if (TranslatorEnum.Dep_InventoryForecast.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_InventoryForecast.translatorId_;
            }
            else if (TranslatorEnum.Dep_SalesDataItem.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_SalesDataItem.translatorId_;
            }
            else if (TranslatorEnum.Dep_Pur_Return.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Pur_Return.translatorId_;
            }
            else if (TranslatorEnum.Dep_Con_Return.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_Con_Return.translatorId_;
            }
            else if (TranslatorEnum.Dep_InventoryTransfer.docType_.Equals(docType))
            {
                this.oInfo_.TranslateId = TranslatorEnum.Dep_InventoryTransfer.translatorId_;
            }
        }

        /// <summary>
        /// ファイルクリーニング判定メソッド
        /// </summary>
        public void CleaningFileJudge()
        {
            // bkupフォルダ
            string folderName;

            // Backups live under the configured base directory, while the log, proc and work
            // folders sit under the agent assembly's own folder.
            folderName = this.oInfo_.BaseDirectory + "\\bkup";
            this.CleaningFile(folderName);

            // agent/logフォルダ
            folderName = this.oInfo_.CurrentDirectory + "\\log";
            this.CleaningFile(folderName);

            // agent/procフォルダ
            folderName = this.oInfo_.CurrentDirectory + "\\proc";
            this.CleaningFile(folderName);

            // agent/workフォルダ
            folderName = this.oInfo_.CurrentDirectory + "\\work";
            // After the four folder sweeps, CleaningBizX runs the external cleaner, which blocks
            // until the Java process exits.
            this.CleaningFile(folderName);

            // クリーニング
            CleaningBizX();
        }

        /// <summary>
        /// ファイルクリーニングメソッド
        /// </summary>
        /// <param name="folderName"></param>
        public void CleaningFile(string folderName)
        {
            // The cutoff is now shifted by ConstantValue.CleaningDate days, and a file is deleted
            // when its last write time is earlier than the cutoff. With a value of -30, for
            // example, anything last written more than 30 days ago is removed.
            DateTime targetDate = DateTime.Now.AddDays(ConstantValue.CleaningDate);
            string[] files;
            DateTime dt;

            // A missing folder is skipped silently. GetFiles lists only top-level files, so
            // subfolders and their contents are never touched.
            if (Directory.Exists(folderName))
            {
                // ファイル数を取得
                files = System.IO.Directory.GetFiles(folderName);

                foreach (string file in files)
                {
                    // ファイルの更新時間を取得
                    dt = System.IO.File.GetLastWriteTime(file);

                    // ファイルの更新時間と保持期間を比較
                    if (dt < targetDate)
                    {
                        // Delete is not guarded: a locked or read-only file throws and stops the
                        // sweep. Because CleaningFileJudge runs from the constructor, that
                        // exception escapes construction.
                        System.IO.File.Delete(file);
                    }
                }
            }
        }

        /// <summary>
        /// BizXクリーニング
        /// </summary>
        public void CleaningBizX()
        {
            // Classpath entries are relative and separated by semicolons, the Windows separator,
            // so the JVM resolves them against the WorkingDirectory set below, the bin folder
            // under BIZXCLIENT_HOME.
            StringBuilder clazzOption = new StringBuilder();
            clazzOption.Append(@".\bizx-cleaner.jar").Append(";");
            clazzOption.Append(@".\commons-dbcp-1.2.1.jar").Append(";");
            clazzOption.Append(@".\commons-pool-1.3.jar").Append(";");
            clazzOption.Append(@".\log4j-1.3alpha-8.jar").Append(";");
            clazzOption.Append(@".\sqlite.jar");

            StringBuilder cmdOption = new StringBuilder();
            // The command line is the classpath, a system property naming the cleaner's properties
            // file, the main class, and a single argument 2 that is passed through to that class.
            cmdOption.Append("-classpath").Append(" ").Append(clazzOption.ToString()).Append(" ");
            cmdOption.Append("-DConfigFileName=bizxcleaner.properties").Append(" ");
            cmdOption.Append("jp.webedi.lanrinia.bizx.cleaner.cleaner.BizXCleanerMain").Append(" ");
            cmdOption.Append("2");

            ProcessStartInfo psInfo = new ProcessStartInfo();
            // The Java and client locations both come from environment variables read at call
            // time. If either is unset, GetEnvironmentVariable returns null and Path.Combine
            // throws ArgumentNullException.
            psInfo.FileName = Path.Combine(Environment.GetEnvironmentVariable("BIZXJAVA_HOME"), @"bin\java.exe");
            psInfo.Arguments = cmdOption.ToString();
            psInfo.CreateNoWindow = true;   
            // Redirecting standard output requires UseShellExecute to be false; no console window
            // is opened for the child.
            psInfo.UseShellExecute = false; 
            psInfo.RedirectStandardOutput = true;
            psInfo.WorkingDirectory = Path.Combine(Environment.GetEnvironmentVariable("BIZXCLIENT_HOME"), @"bin");

            Process exClient = Process.Start(psInfo);
            // Standard output is drained to the end before waiting, because waiting first could
            // hang once the child fills the redirected pipe buffer. The text read is discarded.
            exClient.StandardOutput.ReadToEnd();
            exClient.WaitForExit();

        }
    }

    /// <summary>
    /// A fixed table of document-type and translator-ID pairs. The only instances are the static
    /// fields: 19 receive-side Dep_* entries with IDs 00 to 14 and 30, 32, 34, 36, and 19 send-side
    /// Cus_* entries with IDs 15 to 29 and 31, 33, 35, 37. Each docType string appears once on each
    /// side, so a docType plus a direction identifies exactly one ID.
    /// </summary>
    public class TranslatorEnum
    {
        /// <summary>
        /// Catalogue item.
        /// </summary>
        public static readonly TranslatorEnum Dep_CatalogItem =
            new TranslatorEnum("DepartmentStore_CatalogueItem", "00");

        /// <summary>
        /// Replenishment advice.
        /// </summary>
        public static readonly TranslatorEnum Dep_Pur_Replenishment =
            new TranslatorEnum("Purchase_ReplenishmentProposal", "01");

        /// <summary>
        /// Purchase order.
        /// </summary>
        public static readonly TranslatorEnum Dep_Pur_Order =
            new TranslatorEnum("Purchase_Order", "02");

        /// <summary>
        /// Shipping / Release Advice.
        /// </summary>
        public static readonly TranslatorEnum Dep_Pur_Shipment =
            new TranslatorEnum("Purchase_ShipmentNotification", "03");

        /// <summary>
        /// Receipt advisory.
        /// </summary>
        public static readonly TranslatorEnum Dep_Pur_Receiving =
            new TranslatorEnum("Purchase_ReceivingNotification", "04");

        /// <summary>
        /// Consignment Replenishment Advice.
        /// </summary>
        public static readonly TranslatorEnum Dep_Con_Replenishment =
            new TranslatorEnum("Consignment_ReplenishmentProposal", "05");

        /// <summary>
        /// Consignment Purchase Order.
        /// </summary>
        public static readonly TranslatorEnum Dep_Con_Order =
            new TranslatorEnum("Consignment_Order", "06");

        /// <summary>
        /// Consignment Shipping Advisory.
        /// </summary>
        public static readonly TranslatorEnum Dep_Con_Shipment =
            new TranslatorEnum("Consignment_ShipmentNotification", "07");

        /// <summary>
        /// Consignment Receipt.
        /// </summary>
        public static readonly TranslatorEnum Dep_Con_Receiving =
            new TranslatorEnum("Consignment_ReceivingNotification", "08");

        /// <summary>
        /// Purchase record.
        /// </summary>
        public static readonly TranslatorEnum Dep_Purchase =
            new TranslatorEnum("DepartmentStore_PurchaseRecord", "09");

        /// <summary>
        /// Payment statement.
        /// </summary>
        public static readonly TranslatorEnum Dep_Payment =
            new TranslatorEnum("DepartmentStore_Payment", "10");

        /// <summary>
        /// Sales data report receipt.
        /// </summary>
        public static readonly TranslatorEnum Dep_SalesData =
            new TranslatorEnum("DepartmentStore_SalesDataReportReceipt", "11");

        /// <summary>
        /// Inventory report.
        /// </summary>
        public static readonly TranslatorEnum Dep_Inventory =
            new TranslatorEnum("DepartmentStore_InventoryReport", "12");

        /// <summary>
        /// Price tag.
        /// </summary>
        public static readonly TranslatorEnum Dep_PriceTag =
            new TranslatorEnum("DepartmentStore_PriceTag", "13");

        /// <summary>
        /// Inventory forecast report.
        /// </summary>
        public static readonly TranslatorEnum Dep_InventoryForecast =
            new TranslatorEnum("DepartmentStore_InventoryAndForecastReport", "14");

        /// <summary>
        /// Sales data report item.
        /// </summary>
        public static readonly TranslatorEnum Dep_SalesDataItem =
            new TranslatorEnum("DepartmentStore_SalesDataReportItem", "30");

        /// <summary>
        /// Return advice.
        /// </summary>
        public static readonly TranslatorEnum Dep_Pur_Return =
            new TranslatorEnum("Purchase_ReturnNotification", "32");

        /// <summary>
        /// Consignment return advice.
        /// </summary>
        public static readonly TranslatorEnum Dep_Con_Return =
            new TranslatorEnum("Consignment_ReturnNotification", "34");

        /// <summary>
        /// Store to store transfer report.
        /// </summary>
        public static readonly TranslatorEnum Dep_InventoryTransfer =
            new TranslatorEnum("DepartmentStore_InventoryReportTransfer", "36"); 

        #region 

        /// <summary>
        /// Catalogue item.
        /// </summary>
        public static readonly TranslatorEnum Cus_CatalogItem =
            new TranslatorEnum("DepartmentStore_CatalogueItem", "15");

        /// <summary>
        /// Replenishment advice.
        /// </summary>
        public static readonly TranslatorEnum Cus_Pur_Replenishment =
            new TranslatorEnum("Purchase_ReplenishmentProposal", "16");

        /// <summary>
        /// Purchase order.
        /// </summary>
        public static readonly TranslatorEnum Cus_Pur_Order =
            new TranslatorEnum("Purchase_Order", "17");

        /// <summary>
        /// Shipping / Release Advice.
        /// </summary>
        public static readonly TranslatorEnum Cus_Pur_Shipment =
            new TranslatorEnum("Purchase_ShipmentNotification", "18");

        /// <summary>
        /// Receipt advisory.
        /// </summary>
        public static readonly TranslatorEnum Cus_Pur_Receiving =
            new TranslatorEnum("Purchase_ReceivingNotification", "19");

        /// <summary>
        /// Consignment Replenishment Advice.
        /// </summary>
        public static readonly TranslatorEnum Cus_Con_Replenishment =
            new TranslatorEnum("Consignment_ReplenishmentProposal", "20");

        /// <summary>
        /// Consignment Purchase Order.
        /// </summary>
        public static readonly TranslatorEnum Cus_Con_Order =
            new TranslatorEnum("Consignment_Order", "21");

        /// <summary>
        /// Consignment Shipping Advisory.
        /// </summary>
        public static readonly TranslatorEnum Cus_Con_Shipment =
            new TranslatorEnum("Consignment_ShipmentNotification", "22");

        /// <summary>
        /// Consignment Receipt.
        /// </summary>
        public static readonly TranslatorEnum Cus_Con_Receiving =
            new TranslatorEnum("Consignment_ReceivingNotification", "23");

        /// <summary>
        /// Purchase record.
        /// </summary>
        public static readonly TranslatorEnum Cus_Purchase =
            new TranslatorEnum("DepartmentStore_PurchaseRecord", "24");

        /// <summary>
        /// Payment statement.
        /// </summary>
        public static readonly TranslatorEnum Cus_Payment =
            new TranslatorEnum("DepartmentStore_Payment", "25");

        /// <summary>
        /// Sales data report receipt.
        /// </summary>
        public static readonly TranslatorEnum Cus_SalesData =
            new TranslatorEnum("DepartmentStore_SalesDataReportReceipt", "26");

        /// <summary>
        /// Inventory report.
        /// </summary>
        public static readonly TranslatorEnum Cus_Inventory =
            new TranslatorEnum("DepartmentStore_InventoryReport", "27");

        /// <summary>
        /// Price tag.
        /// </summary>
        public static readonly TranslatorEnum Cus_PriceTag =
            new TranslatorEnum("DepartmentStore_PriceTag", "28");

        /// <summary>
        /// Inventory forecast report.
        /// </summary>
        public static readonly TranslatorEnum Cus_InventoryForecast =
            new TranslatorEnum("DepartmentStore_InventoryAndForecastReport", "29");

        /// <summary>
        /// Sales data report item.
        /// </summary>
        public static readonly TranslatorEnum Cus_SalesDataItem =
            new TranslatorEnum("DepartmentStore_SalesDataReportItem", "31");

        /// <summary>
        /// Return advice.
        /// </summary>
        public static readonly TranslatorEnum Cus_Pur_Return =
            new TranslatorEnum("Purchase_ReturnNotification", "33");

        /// <summary>
        /// Consignment return advice.
        /// </summary>
        public static readonly TranslatorEnum Cus_Con_Return =
            new TranslatorEnum("Consignment_ReturnNotification", "35");

        /// <summary>
        /// Store to store transfer report.
        /// </summary>
        public static readonly TranslatorEnum Cus_InventoryTransfer =
            new TranslatorEnum("DepartmentStore_InventoryReportTransfer", "37");


        #endregion
        /// <summary>
        /// Private, so no instances beyond the static fields can exist; lookups compare against
        /// them by docType_ value, not by reference.
        /// </summary>
        private TranslatorEnum(string docType, string translatorId)
        {
            this.docType_ = docType;
            this.translatorId_ = translatorId;
        }

        /// <summary>
        /// string representation.
        /// </summary>
        public string docType_
        {
            get;
            // Private setters make each pair fixed once the constructor has run.
            private set;
        }

        /// <summary>
        /// translatorId.
        /// </summary>
        public string translatorId_
        {
            get;
            private set;
        }
    }
}
