/*
 * Carries the settings of one transfer request as plain mutable properties with no validation.
 * TransferDocument fills in the data type, the GLN and the input file or output folder on
 * CommonProcs.OInfo. After the CommonProcs setup calls, TransferDocument and BizXProcs read the
 * paths, ids and translation id from it.
 */
namespace lanrinia.jallator.agent.batch
{
    public class OptionInfo
    {
        private string bizxClientHome;
        private string translatorHome;
        /// <summary>
        /// This is the root for the in, out, outok and bkup folders. The ConstantValue suffixes are
        /// appended to it as plain strings.
        /// </summary>
        private string baseDirectory;
        private string currentDirectory;

        

        private string gln;
        private string partyId;
        /// <summary>
        /// Passed to the receive client after -s.
        /// </summary>
        private string serverId;
        /// <summary>
        /// On receive, this is replaced by the part of the received file name before its first dot.
        /// </summary>
        private string dataType;
        /// <summary>
        /// DoTranslatorProc reads this with int.Parse, so a value that is not a decimal integer
        /// makes the translation throw FormatException.
        /// </summary>
        private string translateId;

        /// <summary>
        /// DoMoveDocument moves this file to MoveFile. A null or empty value means nothing is
        /// moved.
        /// </summary>
        private string inputFile;
        /// <summary>
        /// This file is deleted before each translation, and only its file name is given to the
        /// send client.
        /// </summary>
        private string outputFile;
        /// <summary>
        /// Copied into ResultInfo.ReceiveFile after a receive translation succeeds.
        /// </summary>
        private string outputFileBmsol;
        private string outputFolder;
        /// <summary>
        /// The backup destination; an existing file at this path is replaced.
        /// </summary>
        private string moveFile;

        public string BizxClientHome
        {
            get { return bizxClientHome; }
            set { bizxClientHome = value; }
        }

        public string TranslatorHome
        {
            get { return translatorHome; }
            set { translatorHome = value; }
        }

        public string BaseDirectory
        {
            get { return baseDirectory; }
            set { baseDirectory = value; }
        }

        public string CurrentDirectory
        {
            get { return currentDirectory; }
            set { currentDirectory = value; }
        }

        public string GLN
        {
            get { return gln; }
            set { gln = value; }
        }

        public string PartyId
        {
            get { return partyId; }
            set { partyId = value; }
        }

        public string ServerId
        {
            get { return serverId; }
            set { serverId = value; }
        }

        public string DataType
        {
            get { return dataType; }
            set { dataType = value; }
        }

        public string TranslateId
        {
            get { return translateId; }
            set { translateId = value; }
        }

        public string InputFile
        {
            get { return inputFile; }
            set { inputFile = value; }
        }

        public string OutputFile
        {
            get { return outputFile; }
            set { outputFile = value; }
        }

        public string OutputFileBmsol
        {
            get { return outputFileBmsol; }
            set { outputFileBmsol = value; }
        }

        public string OutputFolder
        {
            get { return outputFolder; }
            set { outputFolder = value; }
        }

        public string MoveFile
        {
            get { return moveFile; }
            set { moveFile = value; }
        }
    }
}
