/*
 * Holds the outcome of one send or receive request, which is returned to the caller.
 */
namespace lanrinia.jallator.agent.batch
{
    public class ResultInfo
    {
        /// <summary>
        /// Holds A000 on success. Otherwise it holds an A code, B plus a client exit code, or T
        /// plus a translator code.
        /// </summary>
        private string returnCode;
        private string errorMessage;
        /// <summary>
        /// Set to OutputFileBmsol only when a receive translation succeeds; InitResult clears it.
        /// </summary>
        private string receiveFile;
        private string receiveDataType;

        public string ReturnCode
        {
            get { return returnCode; }
            set { returnCode = value; }
        }

        public string ErrorMessage
        {
            get { return errorMessage; }
            set { errorMessage = value; }
        }


        public string ReceiveFile
        {
            get { return receiveFile; }
            set { receiveFile = value; }
        }

        public string ReceiveDataType
        {
            get { return receiveDataType; }
            set { receiveDataType = value; }
        }

    }
}
