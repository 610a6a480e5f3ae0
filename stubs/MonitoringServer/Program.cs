// Stand-in for the deployment monitoring server that MDTMonitoringServiceMVCDemo forwards events to (its MDTMonitoringURL).
// GET /MDTMonitorEvent/PostEvent?uniqueID=...&computerName=...&... records the event in memory under the computer's id and
// answers that id as an XML document of one element: a known uniqueID keeps its id, an empty or unknown one gets a new id.
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Net;
using System.Text;

class Program
{
    static readonly Dictionary<string, List<NameValueCollection>> events = new Dictionary<string, List<NameValueCollection>>();

    static void Main(string[] args)
    {
        var listener = new HttpListener();
        listener.Prefixes.Add("http://127.0.0.1:" + (args.Length > 0 ? args[0] : "8091") + "/");
        listener.Start();
        Console.WriteLine("listening on " + string.Join(" ", listener.Prefixes));
        while (true)
        {
            var context = listener.GetContext();
            var request = context.Request;
            var response = context.Response;
            string body;
            if (request.HttpMethod == "GET" && request.Url.AbsolutePath.Equals("/MDTMonitorEvent/PostEvent", StringComparison.OrdinalIgnoreCase))
            {
                string id = request.QueryString["uniqueID"];
                if (string.IsNullOrEmpty(id) || !events.ContainsKey(id))
                {
                    id = Guid.NewGuid().ToString();
                    events[id] = new List<NameValueCollection>();
                }
                events[id].Add(new NameValueCollection(request.QueryString));
                Console.WriteLine("event {0} for {1}: {2}", events[id].Count, id, request.Url.Query);
                response.ContentType = "text/xml";
                body = "<?xml version=\"1.0\" encoding=\"utf-8\"?><ID>" + id + "</ID>";
            }
            else
            {
                response.StatusCode = (int)HttpStatusCode.NotFound;
                body = "not found";
            }
            byte[] bytes = Encoding.UTF8.GetBytes(body);
            response.ContentLength64 = bytes.Length;
            response.OutputStream.Write(bytes, 0, bytes.Length);
            response.Close();
        }
    }
}
