/*
 * Outcome of an operation: a success flag and a message, and in the generic form typed Data.
 */
namespace BusinessLayer.Models
{
    public class ResultCommand
    {
        public bool IsSuccess { get; set; }
        public string Message { get; set; } 
    }

    public class ResultCommand<T>
    {
        public T Data { get; set; }
        public bool IsSuccess { get; set; }
        public string Message { get; set; }
    }
}
