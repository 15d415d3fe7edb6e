/*
 * Contract for writing a single text message to a log.
 */
namespace BusinessLayer.Services
{
    public interface ILogService
    {
        void Log(string message);
    }
}
