/*
 * Reports a schema file or XML document that cannot be loaded or fails validation.
 */
using System;
using lanrinia.jallator.translate.common.exception;

namespace lanrinia.jallator.translate.common.department.v1_0.utility
{
    /// <summary>
    /// XMLがスキーマに適合しないときの例外。
    /// </summary>
    public class SchemaFormatException : JallaTorException
    {
        public SchemaFormatException(string msg) : base(msg)
        {
        }

        /// <summary>
        /// Keeps the underlying XML or schema exception as the inner exception.
        /// </summary>
        public SchemaFormatException(string msg, Exception ex) : base(msg, ex)
        {
        }
    }
}
