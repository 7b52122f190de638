// Stand-in for the WaterOneFlow SOAP services that HydroGET calls (river.sdsc.edu,
// waterdata.example, ccbay.tamucc.edu), which can't be reached here. It listens on loopback and is
// reached as an HTTP proxy (http_proxy=http://127.0.0.1:PORT): any path ending in .asmx answers
// ?WSDL with a WSDL of GetValuesObject and a POST with the values that data.txt holds; any other
// path gets 404.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Security;
using System.Text;
using System.Threading;
using System.Xml;

public class WaterOneFlowServer
{
    const string Ns = "http://example.org/wateroneflow/1.0/";
    const string ServiceName = "WaterOneFlow";

    class Site { public string Network, Code; public double Lon, Lat; }
    class Variable { public string Network, Code, Name, Units; }
    class Value { public string Site, Variable; public DateTime Date; public string Number; }

    readonly List<Site> sites = new List<Site>();
    readonly List<Variable> variables = new List<Variable>();
    readonly List<Value> values = new List<Value>();
    TcpListener listener;

    public static void Main(string[] args)
    {
        int port = args.Length > 0 ? int.Parse(args[0]) : 8765;
        string data = args.Length > 1 ? args[1] : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.txt");
        new WaterOneFlowServer(data).Start(port);
        Console.WriteLine("WaterOneFlow stand-in listening on 127.0.0.1:" + port);
        Thread.Sleep(Timeout.Infinite);
    }

    /// <summary>Reads the data file: tab-separated lines "site", "variable" and "value".</summary>
    public WaterOneFlowServer(string dataFile)
    {
        foreach (string line in File.ReadAllLines(dataFile))
        {
            string[] f = line.Split('\t');
            if (f[0] == "site")
                sites.Add(new Site { Network = f[1], Code = f[2], Lon = Num(f[3]), Lat = Num(f[4]) });
            else if (f[0] == "variable")
                variables.Add(new Variable { Network = f[1], Code = f[2], Name = f[3], Units = f[4] });
            else if (f[0] == "value")
                values.Add(new Value { Site = f[1], Variable = f[2], Date = DateTime.Parse(f[3], CultureInfo.InvariantCulture), Number = f[4] });
        }
    }

    static double Num(string s) { return double.Parse(s, CultureInfo.InvariantCulture); }

    public void Start(int port)
    {
        listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        new Thread(() =>
        {
            while (true)
            {
                TcpClient client;
                try { client = listener.AcceptTcpClient(); } catch (Exception) { return; }
                ThreadPool.QueueUserWorkItem(_ => Serve(client));
            }
        }) { IsBackground = true }.Start();
    }

    public void Stop() { listener.Stop(); }

    void Serve(TcpClient client)
    {
        using (client)
        using (NetworkStream stream = client.GetStream())
        {
            string[] request = ReadLine(stream).Split(' ');
            var headers = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            for (string line = ReadLine(stream); line.Length > 0; line = ReadLine(stream))
            {
                int colon = line.IndexOf(':');
                if (colon > 0) headers[line.Substring(0, colon).Trim()] = line.Substring(colon + 1).Trim();
            }
            string host;
            headers.TryGetValue("Host", out host);
            Uri url = request[1].StartsWith("/") ? new Uri("http://" + host + request[1]) : new Uri(request[1]);
            string body = "";
            string length;
            if (headers.TryGetValue("Content-Length", out length))
            {
                string expect;
                if (headers.TryGetValue("Expect", out expect) && expect.Equals("100-continue", StringComparison.OrdinalIgnoreCase))
                    Write(stream, "HTTP/1.1 100 Continue\r\n\r\n");
                var bytes = new byte[int.Parse(length)];
                for (int read = 0; read < bytes.Length;)
                {
                    int n = stream.Read(bytes, read, bytes.Length - read);
                    if (n == 0) break;
                    read += n;
                }
                body = Encoding.UTF8.GetString(bytes);
            }

            string status = "200 OK", reply;
            if (!url.AbsolutePath.EndsWith(".asmx", StringComparison.OrdinalIgnoreCase))
            {
                status = "404 Not Found";
                reply = "<html><body>Not Found</body></html>";
            }
            else if (request[0] == "POST")
                reply = Respond(body);
            else
                reply = Wsdl(url.GetLeftPart(UriPartial.Path));

            byte[] content = Encoding.UTF8.GetBytes(reply);
            Write(stream, "HTTP/1.1 " + status + "\r\nContent-Type: text/xml; charset=utf-8\r\nContent-Length: "
                + content.Length + "\r\nConnection: close\r\n\r\n");
            stream.Write(content, 0, content.Length);
        }
    }

    static string ReadLine(Stream stream)
    {
        var line = new StringBuilder();
        for (int b = stream.ReadByte(); b >= 0 && b != '\n'; b = stream.ReadByte())
            if (b != '\r') line.Append((char)b);
        return line.ToString();
    }

    static void Write(Stream stream, string text)
    {
        byte[] bytes = Encoding.ASCII.GetBytes(text);
        stream.Write(bytes, 0, bytes.Length);
    }

    /// <summary>Answers a SOAP call of GetValuesObject(location, variable, startDate, endDate, authToken).</summary>
    string Respond(string soap)
    {
        var doc = new XmlDocument();
        doc.LoadXml(soap);
        Func<string, string> arg = name =>
        {
            XmlNode node = doc.GetElementsByTagName(name, Ns).Cast<XmlNode>().FirstOrDefault();
            return node == null ? "" : node.InnerText.Trim();
        };
        string location = arg("location"), variableCode = arg("variable");
        string start = arg("startDate"), end = arg("endDate");

        Variable variable = variables.FirstOrDefault(v =>
            string.Equals(v.Network + ":" + v.Code, variableCode, StringComparison.OrdinalIgnoreCase));
        Site site = FindSite(location, variable == null ? null : variable.Network);

        // The response has no queryInfo element, which WaterOneFlow responses carry ahead of
        // timeSeries.
        var xml = new StringBuilder();
        // siteName holds the NETWORK:CODE key here, where WaterOneFlow puts the site's name in
        // siteName and its code in siteCode; sourceInfo has no siteCode or location, and every
        // site gets the same zone offset.
        xml.Append("<timeSeries><sourceInfo><siteName>").Append(site == null ? "" : Esc(site.Network + ":" + site.Code))
           .Append("</siteName><timeZoneInfo><defaultTimeZone zoneOffset=\"-06:00\" /></timeZoneInfo></sourceInfo>");
        if (variable != null)
            xml.Append("<variable><variableCode>").Append(Esc(variableCode)).Append("</variableCode><variableName>")
               .Append(Esc(variable.Name)).Append("</variableName><units>").Append(Esc(variable.Units)).Append("</units></variable>");
        if (site != null && variable != null)
        {
            string siteKey = site.Network + ":" + site.Code, variableKey = variable.Network + ":" + variable.Code;
            DateTime from = start == "" ? DateTime.MinValue : DateTime.Parse(start, CultureInfo.InvariantCulture);
            DateTime to = end == "" ? DateTime.MaxValue : DateTime.Parse(end, CultureInfo.InvariantCulture);
            List<Value> found = values.Where(v => string.Equals(v.Site, siteKey, StringComparison.OrdinalIgnoreCase)
                && string.Equals(v.Variable, variableKey, StringComparison.OrdinalIgnoreCase)
                && v.Date.Date >= from.Date && v.Date.Date <= to.Date).ToList();
            if (found.Count > 0)
            {
                xml.Append("<values count=\"").Append(found.Count).Append("\">");
                foreach (Value v in found)
                    xml.Append("<value dateTime=\"").Append(v.Date.ToString("s", CultureInfo.InvariantCulture))
                       .Append("\" censorCode=\"nc\" offsetValue=\"0\" offsetUnitsAbbreviation=\"m\" offsetDescription=\"surface\">")
                       .Append(v.Number).Append("</value>");
                xml.Append("</values>");
            }
        }
        xml.Append("</timeSeries>");
        return "<?xml version=\"1.0\" encoding=\"utf-8\"?><soap:Envelope xmlns:soap=\"http://schemas.xmlsoap.org/soap/envelope/\">"
            + "<soap:Body><GetValuesObjectResponse xmlns=\"" + Ns + "\"><GetValuesObjectResult>" + xml
            + "</GetValuesObjectResult></GetValuesObjectResponse></soap:Body></soap:Envelope>";
    }

    /// <summary>NETWORK:CODE names a site; GEOM:POINT(lon lat) takes the nearest site of the network.</summary>
    Site FindSite(string location, string network)
    {
        if (location.StartsWith("GEOM:POINT(", StringComparison.OrdinalIgnoreCase))
        {
            string[] xy = location.Substring(11).TrimEnd(')').Split(new[] { ' ' }, StringSplitOptions.RemoveEmptyEntries);
            double lon = Num(xy[0]), lat = Num(xy[1]);
            return sites.Where(s => string.Equals(s.Network, network, StringComparison.OrdinalIgnoreCase))
                .OrderBy(s => (s.Lon - lon) * (s.Lon - lon) + (s.Lat - lat) * (s.Lat - lat)).FirstOrDefault();
        }
        return sites.FirstOrDefault(s => string.Equals(s.Network + ":" + s.Code, location, StringComparison.OrdinalIgnoreCase));
    }

    static string Esc(string text) { return SecurityElement.Escape(text); }

    static string Wsdl(string address)
    {
        return @"<?xml version=""1.0"" encoding=""utf-8""?>
<wsdl:definitions xmlns:wsdl=""http://schemas.xmlsoap.org/wsdl/"" xmlns:soap=""http://schemas.xmlsoap.org/wsdl/soap/"" xmlns:s=""http://www.w3.org/2001/XMLSchema"" xmlns:tns=""" + Ns + @""" targetNamespace=""" + Ns + @""">
  <wsdl:types>
    <s:schema elementFormDefault=""qualified"" targetNamespace=""" + Ns + @""">
      <s:element name=""GetValuesObject"">
        <s:complexType><s:sequence>
          <s:element minOccurs=""0"" name=""location"" type=""s:string"" />
          <s:element minOccurs=""0"" name=""variable"" type=""s:string"" />
          <s:element minOccurs=""0"" name=""startDate"" type=""s:string"" />
          <s:element minOccurs=""0"" name=""endDate"" type=""s:string"" />
          <s:element minOccurs=""0"" name=""authToken"" type=""s:string"" />
        </s:sequence></s:complexType>
      </s:element>
      <s:element name=""GetValuesObjectResponse"">
        <s:complexType><s:sequence>
          <s:element minOccurs=""0"" name=""GetValuesObjectResult"" type=""tns:TimeSeriesResponseType"" />
        </s:sequence></s:complexType>
      </s:element>
      <s:complexType name=""TimeSeriesResponseType""><s:sequence>
        <s:element minOccurs=""0"" name=""timeSeries"" type=""tns:TimeSeriesType"" />
      </s:sequence></s:complexType>
      <s:complexType name=""TimeSeriesType""><s:sequence>
        <s:element minOccurs=""0"" name=""sourceInfo"" type=""tns:SiteInfoType"" />
        <s:element minOccurs=""0"" name=""variable"" type=""tns:VariableInfoType"" />
        <s:element minOccurs=""0"" name=""values"" type=""tns:TsValuesSingleVariableType"" />
      </s:sequence></s:complexType>
      <s:complexType name=""SiteInfoType""><s:sequence>
        <s:element minOccurs=""0"" name=""siteName"" type=""s:string"" />
        <s:element minOccurs=""0"" name=""timeZoneInfo"" type=""tns:TimeZoneInfoType"" />
      </s:sequence></s:complexType>
      <s:complexType name=""TimeZoneInfoType""><s:sequence>
        <s:element minOccurs=""0"" name=""defaultTimeZone"" type=""tns:TimeZoneType"" />
      </s:sequence></s:complexType>
      <s:complexType name=""TimeZoneType""><s:attribute name=""zoneOffset"" type=""s:string"" /></s:complexType>
      <s:complexType name=""VariableInfoType""><s:sequence>
        <s:element minOccurs=""0"" name=""variableCode"" type=""s:string"" />
        <s:element minOccurs=""0"" name=""variableName"" type=""s:string"" />
        <s:element minOccurs=""0"" name=""units"" type=""tns:UnitsType"" />
      </s:sequence></s:complexType>
      <s:complexType name=""UnitsType""><s:simpleContent><s:extension base=""s:string"">
        <s:attribute name=""unitsAbbreviation"" type=""s:string"" />
      </s:extension></s:simpleContent></s:complexType>
      <s:complexType name=""TsValuesSingleVariableType""><s:sequence>
        <s:element minOccurs=""0"" maxOccurs=""unbounded"" name=""value"" type=""tns:ValueSingleVariable"" />
      </s:sequence><s:attribute name=""count"" type=""s:int"" /></s:complexType>
      <s:complexType name=""ValueSingleVariable""><s:simpleContent><s:extension base=""s:decimal"">
        <s:attribute name=""dateTime"" type=""s:dateTime"" use=""required"" />
        <s:attribute name=""censorCode"" type=""s:string"" />
        <s:attribute name=""offsetValue"" type=""s:double"" />
        <s:attribute name=""offsetUnitsAbbreviation"" type=""s:string"" />
        <s:attribute name=""offsetDescription"" type=""s:string"" />
      </s:extension></s:simpleContent></s:complexType>
    </s:schema>
  </wsdl:types>
  <wsdl:message name=""GetValuesObjectSoapIn""><wsdl:part name=""parameters"" element=""tns:GetValuesObject"" /></wsdl:message>
  <wsdl:message name=""GetValuesObjectSoapOut""><wsdl:part name=""parameters"" element=""tns:GetValuesObjectResponse"" /></wsdl:message>
  <wsdl:portType name=""WaterOneFlowSoap"">
    <wsdl:operation name=""GetValuesObject"">
      <wsdl:input message=""tns:GetValuesObjectSoapIn"" />
      <wsdl:output message=""tns:GetValuesObjectSoapOut"" />
    </wsdl:operation>
  </wsdl:portType>
  <wsdl:binding name=""WaterOneFlowSoap"" type=""tns:WaterOneFlowSoap"">
    <soap:binding transport=""http://schemas.xmlsoap.org/soap/http"" />
    <wsdl:operation name=""GetValuesObject"">
      <soap:operation soapAction=""" + Ns + @"GetValuesObject"" style=""document"" />
      <wsdl:input><soap:body use=""literal"" /></wsdl:input>
      <wsdl:output><soap:body use=""literal"" /></wsdl:output>
    </wsdl:operation>
  </wsdl:binding>
  <wsdl:service name=""" + ServiceName + @""">
    <wsdl:port name=""WaterOneFlowSoap"" binding=""tns:WaterOneFlowSoap""><soap:address location=""" + Esc(address) + @""" /></wsdl:port>
  </wsdl:service>
</wsdl:definitions>";
    }
}
