/*
 * Base exception type holding a message and, through the second constructor, the exception that
 * caused it.
 */
using System;

namespace lanrinia.jallator.translate.common.exception
{
    public class JallaTorException:Exception
    {
        public JallaTorException(string msg) : base(msg)
        {
        }

        public JallaTorException(string msg, Exception ex) : base(msg, ex)
        {
        }
    }
}
