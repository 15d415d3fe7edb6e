/*
 * Reads and writes the SMS queue tables in SQL Server, taking table and column names from
 * AppSettings.Tables instead of fixing them in the SQL. GetConfig reads one settings row,
 * GetSmsLogs reads the queued rows whose status column is '0', and UpdateSmsLog writes a send
 * outcome back by id. Each method opens its own SqlConnection from the connection string taken
 * from DbConnectionService, and reports errors as an unsuccessful ResultCommand whose Message
 * describes the failure, without throwing.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Threading.Tasks;
using BusinessLayer.DataBaseConnection;
using BusinessLayer.Models;

namespace BusinessLayer.Services
{

    public class DataService : IDataService
    {
        private readonly AppSettings _appSettings;
        public DataService(DbConnectionService connection, AppSettings appSettings)
        {
            _appSettings = appSettings;
            ConnectionString = connection.ConnectionString;

        }
        public string ConnectionString { get; set; }
        public Exception ExceptionError { get; set; }
        /// <summary>
        /// The select list is the string form of the config table model, and the optional OrderBy
        /// decides which row Top(1) returns. Example: an OrderBy of 'Id desc' appends 'Order By Id
        /// desc', while an empty OrderBy appends nothing and leaves the choice of row to SQL
        /// Server.
        /// </summary>
        public async Task<ResultCommand<ConfigModel>> GetConfig()
        {
            var table = _appSettings.Tables.ConfigTableModel;
            var addOrder = String.IsNullOrEmpty(table.OrderBy) ? "" : "Order By " + table.OrderBy;
            var query = "Select Top(1) " + table + " from " + table.TableName + " " + addOrder;
            using (var connection = new SqlConnection(ConnectionString))
            using (var cmd = new SqlCommand(query))
            {
                cmd.Connection = connection;
                cmd.CommandType = CommandType.Text;
                // Open failures and query failures are caught separately. A failed open returns
                // Data null, and a failed query leaves Data at its default.
                try
                {
                    await connection.OpenAsync().ConfigureAwait(false);
                }
                catch (Exception exception)
                {
                    return new ResultCommand<ConfigModel>
                    {
                        Message = exception.ToString(),
                        IsSuccess = false,
                        Data = null
                    };
                }

                try
                {
                    // CloseConnection closes the connection together with the reader. The using
                    // block disposes the connection when the method returns in any case.
                    var reader = await cmd
                        .ExecuteReaderAsync(CommandBehavior.CloseConnection).ConfigureAwait(false);

                    ConfigModel result = new ConfigModel();
                    // Top(1) yields at most one row. When there is none, result stays a new
                    // ConfigModel with its properties unset, and it is still returned with
                    // IsSuccess true.
                    while (await reader.ReadAsync())
                    {
                        // The reader indexer throws if a configured column name is not in the
                        // select list, which ends in the catch below. A DBNull value becomes an
                        // empty string through ToString.
                        result.UserName = reader[table.UserName].ToString();
                        result.Password = reader[table.Password].ToString();
                        result.ApiKey = reader[table.ApiKey].ToString();
                        result.Number = reader[table.Number].ToString();
                        result.PanelCo = reader[table.PanelCo].ToString();
                        result.SendFlag = reader[table.SendFlag].ToString();
                    }

                    return new ResultCommand<ConfigModel>
                    {

                        IsSuccess = true,
                        Data = result
                    };
                }
                catch (Exception exception)
                {
                    return new ResultCommand<ConfigModel>
                    {
                        Message = exception.ToString(),
                        IsSuccess = false,
                    };
                }
            }
        }

        /// <summary>
        /// The where clause compares the configured status column with the text '0'. Rows that
        /// SmsService has marked '1' after a successful send are therefore not read again.
        /// </summary>
        public async Task<ResultCommand<List<SmsLogModel>>> GetSmsLogs()
        {
            var logTable = _appSettings.Tables.LogTable;
            var query = "Select " + logTable + " from " + logTable.TableName +
                        "  where " + logTable.Status + "='0'";
            using (var connection = new SqlConnection(ConnectionString))
            using (var cmd = new SqlCommand(query))
            {
                cmd.Connection = connection;
                cmd.CommandType = CommandType.Text;
                try
                {
                    await connection.OpenAsync().ConfigureAwait(false);
                }
                catch (Exception exception)
                {
                    // The message puts the query built from the configured names ahead of the
                    // exception, so the log shows the exact SQL that failed.
                    return new ResultCommand<List<SmsLogModel>>
                    {
                        Message = "Query->" + query + Environment.NewLine + "Exception->" + exception,
                        IsSuccess = false,
                        Data = null
                    };
                }

                try
                {
                    var reader = await cmd
                        .ExecuteReaderAsync(CommandBehavior.CloseConnection).ConfigureAwait(false);

                    // Rows are mapped through CreateItem in reader order. An empty table gives an
                    // empty list with IsSuccess true.
                    List<SmsLogModel> results = new List<SmsLogModel>();
                    while (await reader.ReadAsync())
                    {
                        SmsLogModel item = CreateItem(reader, logTable);
                        results.Add(item);
                    }

                    return new ResultCommand<List<SmsLogModel>>
                    {

                        IsSuccess = true,
                        Data = results
                    };
                }
                catch (Exception exception)
                {
                    return new ResultCommand<List<SmsLogModel>>
                    {
                        Message = "Query->" + query + Environment.NewLine + "Exception->" + exception,
                        IsSuccess = false,
                    };
                }
            }
        }

        /// <summary>
        /// Values are passed as parameters, and null fields are sent as empty strings because
        /// SqlClient treats a parameter whose value is null as not supplied.
        /// </summary>
        public async Task<ResultCommand<int>> UpdateSmsLog(SmsLogModel log)
        {
            var table = _appSettings.Tables.LogTable;
            var query =
                $@"Update {table.TableName} 
                                            set 
                                                {table.Status}=@Status 
                                               ,{table.SendDate}=@SendDate
                                               ,{table.ResultMessage}=@ResultMessage
                                               ,{table.ResultId}=@ResultId
                                            where {table.Id}=@Id";
            using (var connection = new SqlConnection(ConnectionString))
            using (var cmd = new SqlCommand(query))
            {
                cmd.Connection = connection;
                cmd.CommandType = CommandType.Text;
                cmd.Parameters.AddWithValue("@Status", log.Status ?? string.Empty);
                // SendDate is written as local time text in year/month/day 24-hour format. It
                // replaces whatever SendDate the model carries.
                cmd.Parameters.AddWithValue("@SendDate", DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss"));
                cmd.Parameters.AddWithValue("@ResultMessage", log.ResultMessage ?? string.Empty);
                cmd.Parameters.AddWithValue("@ResultId", log.ResultId ?? string.Empty);
                cmd.Parameters.AddWithValue("@Id", log.Id ?? string.Empty);
                try
                {
                    await connection.OpenAsync().ConfigureAwait(false);
                }
                catch (Exception exception)
                {
                    // ExceptionError keeps the last exception for code holding this DataService,
                    // and the returned Message carries it as text.
                    ExceptionError = exception;
                    return new ResultCommand<int>
                    {
                        Message = "Query->" + query + Environment.NewLine + "Exception->" + exception,
                        IsSuccess = false,
                    };
                }
                try
                {
                    // row is the affected-row count. A value of 0 means no row had that id, but
                    // IsSuccess is still true.
                    var row = await cmd.ExecuteNonQueryAsync().ConfigureAwait(false);

                    return new ResultCommand<int>
                    {
                        IsSuccess = true,
                        Data = row
                    };
                }
                catch (Exception exception)
                {
                    ExceptionError = exception;
                    var result = new ResultCommand<int> ();
                    result.Message = "Query->" + query + System.Environment.NewLine + "Exception->" + exception.Message;
                    result.IsSuccess = false;
                    return result;
                }
            }
        }
        /// <summary>
        /// Every column is read as text through ToString, so DBNull becomes an empty string and
        /// numeric values become their decimal text.
        /// </summary>
        private SmsLogModel CreateItem(SqlDataReader reader, LogTableModel logTableModel)
        {
            return new SmsLogModel
            {
                Id = reader[logTableModel.Id].ToString(),
                SendDate = reader[logTableModel.SendDate].ToString(),
                Status = reader[logTableModel.Status].ToString(),
                ResultMessage = reader[logTableModel.ResultMessage].ToString(),
                ResultId = reader[logTableModel.ResultId].ToString(),
                Message = reader[logTableModel.Message].ToString(),
                Mobile = reader[logTableModel.Mobile].ToString(),
            };
        }
    }

}
