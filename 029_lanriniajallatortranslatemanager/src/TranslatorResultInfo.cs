namespace lanrinia.jallator.translate.manager
{
	/// <summary>
	/// The translator result information.
	/// </summary>
	public class TranslatorResultInfo
	{
		/// <summary>
		/// Both fields are plain settable state with no validation, so any return code and any
		/// message, including null, may be stored.
		/// </summary>
		private int returnCode;
		private string errorMessage;
		
		/// <summary>
		/// Returns the  Return Code.
		/// </summary>
		/// <returns>The ReturnCode.</returns>
		public int ReturnCode {
			get {
				return returnCode;
			}
			set {
				returnCode = value;
			}
		}
		
		/// <summary>
		/// Returns the  Error Message.
		/// </summary>
		/// <returns>The ErrorMessage.</returns>
		public string ErrorMessage {
			get {
				return errorMessage;
			}
			set {
				errorMessage = value;
			}
		}
	}
}
