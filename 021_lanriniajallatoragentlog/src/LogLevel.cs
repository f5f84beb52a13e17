/*
 * The level's number is what each log line records; FATAL is highest and TRACE lowest.
 */
namespace lanrinia.jallator.agent.log
{
    public enum LogLevel : int
    {
        FATAL = 9,
        ERROR = 7,
        WARN = 5,
        INFO = 3,
        DEBUG = 1,
        TRACE = 0
    }
}
