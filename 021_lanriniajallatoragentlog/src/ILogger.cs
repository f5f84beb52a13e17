/*
 * Contract for writing a message, exception or object at a given level.
 */
using System;

namespace lanrinia.jallator.agent.log
{
    public interface ILogger
    {
        void WriteLog(LogLevel level, string msg);

        void WriteLog(LogLevel level, Exception ex);

        void WriteLog(LogLevel level, object obj);
    }
}
