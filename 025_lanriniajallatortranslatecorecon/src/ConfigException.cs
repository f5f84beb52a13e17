/*
 * Defines a configuration error type deriving from JallaTorException, whose constructors hand
 * their arguments unchanged to the base class.
 */
using System;
using lanrinia.jallator.translate.common.exception;

namespace lanrinia.jallator.translate.core.config
{
    //*****************************************************************************
    // List of known JallaTor Exceptions
    //*****************************************************************************

    public class ConfigException : JallaTorException
    {
        public ConfigException(string msg) : base(msg) { }
        /// <summary>
        /// Use this overload when wrapping a lower-level failure, so the cause reaches the base
        /// constructor with the message.
        /// </summary>
        public ConfigException(string msg, Exception ex) : base(msg, ex) { }
    }

}
