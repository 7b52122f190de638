// Stand-in for Thinktecture's DynamicWebServiceProxy and SoapHttpClientProtocolExtended, which no
// registry serves: only the members WebServiceWrapper calls. The client is made from the WSDL with
// the framework's ServiceDescriptionImporter and compiled with CodeDom.
using System;
using System.CodeDom;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Reflection;
using System.Web.Services.Description;
using System.Web.Services.Protocols;
using Microsoft.CSharp;

namespace Thinktecture.Tools.Web.Services.Extensions
{
    /// <summary>Base class of every generated client.</summary>
    public class SoapHttpClientProtocolExtended : SoapHttpClientProtocol
    {
    }
}

namespace Thinktecture.Tools.Web.Services.DynamicProxy
{
    using Thinktecture.Tools.Web.Services.Extensions;

    public class DynamicWebServiceProxy
    {
        static readonly Dictionary<string, Assembly> cache = new Dictionary<string, Assembly>();
        readonly List<object> parameters = new List<object>();

        public string Wsdl { get; set; }
        public string TypeName { get; set; }
        public string MethodName { get; set; }

        public static void ClearCache(string wsdl)
        {
            lock (cache) cache.Remove(wsdl);
        }

        public void AddParameter(object value)
        {
            parameters.Add(value);
        }

        public Assembly ProxyAssembly
        {
            get
            {
                lock (cache)
                {
                    Assembly assembly;
                    if (!cache.TryGetValue(Wsdl, out assembly))
                    {
                        assembly = BuildAssembly(Wsdl);
                        cache[Wsdl] = assembly;
                    }
                    return assembly;
                }
            }
        }

        public object InvokeCall()
        {
            try
            {
                Type type = ProxyAssembly.GetType(TypeName, true, true);
                object client = Activator.CreateInstance(type);
                return type.InvokeMember(MethodName, BindingFlags.InvokeMethod | BindingFlags.Public | BindingFlags.Instance,
                    null, client, parameters.ToArray());
            }
            catch (TargetInvocationException ex)
            {
                throw ex.InnerException;
            }
            finally
            {
                parameters.Clear();
            }
        }

        static Assembly BuildAssembly(string wsdl)
        {
            ServiceDescription description;
            using (var client = new WebClient())
            using (var stream = new MemoryStream(client.DownloadData(wsdl)))
                description = ServiceDescription.Read(stream);

            var importer = new ServiceDescriptionImporter();
            importer.AddServiceDescription(description, null, null);
            importer.ProtocolName = "Soap";
            importer.CodeGenerationOptions = System.Xml.Serialization.CodeGenerationOptions.GenerateOldAsync;
            var ns = new CodeNamespace();
            var unit = new CodeCompileUnit();
            unit.Namespaces.Add(ns);
            ServiceDescriptionImportWarnings warnings = importer.Import(ns, unit);
            if ((warnings & ServiceDescriptionImportWarnings.NoCodeGenerated) != 0)
                throw new InvalidOperationException("No client could be generated from " + wsdl);

            foreach (CodeTypeDeclaration type in ns.Types)
            {
                for (int i = 0; i < type.BaseTypes.Count; i++)
                    if (type.BaseTypes[i].BaseType == typeof(SoapHttpClientProtocol).FullName)
                        type.BaseTypes[i] = new CodeTypeReference(typeof(SoapHttpClientProtocolExtended));
            }

            var options = new CompilerParameters { GenerateInMemory = true };
            options.ReferencedAssemblies.Add("System.dll");
            options.ReferencedAssemblies.Add("System.Xml.dll");
            options.ReferencedAssemblies.Add("System.Web.Services.dll");
            options.ReferencedAssemblies.Add(typeof(SoapHttpClientProtocolExtended).Assembly.Location);
            CompilerResults results = new CSharpCodeProvider().CompileAssemblyFromDom(options, unit);
            if (results.Errors.HasErrors)
                throw new InvalidOperationException("The client for " + wsdl + " does not compile: " + results.Errors[0].ErrorText);
            return results.CompiledAssembly;
        }
    }
}
