/*
 * Contract for an asynchronous, argument-free operation that sends SMS messages.
 */
using System.Threading.Tasks;

namespace BusinessLayer.Services
{
    public interface ISmsService
    {
        Task SendSms();
    }
}
