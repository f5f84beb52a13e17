/*
 * Subclass of JallaTorException, so handlers catching the base also catch it; both constructors
 * only pass their arguments upward.
 */
using System;

namespace lanrinia.jallator.translate.common.exception
{
    public class ScriptRuntimeException:JallaTorException
    {
        public ScriptRuntimeException(string msg,Exception exp) : base(msg,exp)
        {
        }

        public ScriptRuntimeException(string msg) : base(msg)
        {
        }
    }
}
