/*
 * The nested classes give the JSON reply shape that SmsService reads. result holds an overall
 * status and message, and entries holds one item per message with its id, status text, sender,
 * receptor and cost. Lower-case property names match the keys directly.
 */
using System.Collections.Generic;

namespace BusinessLayer.Services.SmsApi
{
    public class KavehNegarResponse
    {
        public class Return
        {
            public int status { get; set; }
            public string message { get; set; }
        }

        public class Entry
        {
            public int messageid { get; set; }
            public string message { get; set; }
            public int status { get; set; }
            public string statustext { get; set; }
            public string sender { get; set; }
            public string receptor { get; set; }
            public int date { get; set; }
            public int cost { get; set; }
        }

        public class KavehNegarResponseModel
        {
            public Return result { get; set; }
            public List<Entry> entries { get; set; }
        }

    }
}
