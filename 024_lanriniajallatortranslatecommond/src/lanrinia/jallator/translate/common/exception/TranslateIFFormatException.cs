namespace lanrinia.jallator.translate.common.exception
{
    /// <summary>
    /// Catching JallaTorException also catches this type, like ScriptRuntimeException.
    /// </summary>
    public class TranslateIFFormatException:JallaTorException
    {
        public TranslateIFFormatException(string msg, System.Exception exp) : base(msg,exp)
        {
        }

        public TranslateIFFormatException(string msg) : base(msg)
        {
        }
    }
}
