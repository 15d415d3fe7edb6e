/*
 * Contract for reading gateway settings and SMS log records, and for updating one record.
 */
using System.Collections.Generic;
using BusinessLayer.Models;
using System.Threading.Tasks;

namespace BusinessLayer.Services
{
    public interface IDataService
    {
        Task<ResultCommand<ConfigModel>> GetConfig();
        Task<ResultCommand<List<SmsLogModel>>> GetSmsLogs();
        Task<ResultCommand<int>> UpdateSmsLog(SmsLogModel smsLog);
    }
}
