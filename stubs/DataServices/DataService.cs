// Stands in for System.Data.Services.DataService<T> (WCF Data Services, server side), which Mono has only as a stub that
// throws. As an IHttpHandler it serves the entity sets of the ObjectContext T as read-only OData in Atom, written with
// ODataLib (Microsoft.Data.OData): the service document (the service's root), a set's feed (Set) and one entity by key
// (Set(3), Set(Type='C',ID=1,Sequence=1)). The service class's static InitializeService runs once, before its first
// request; the access rules it sets decide what is listed and served.
using System.Collections.Generic;
using System.Data.Metadata.Edm;
using System.Data.Objects;
using System.IO;
using System.Net;
using System.Linq;
using System.Reflection;
using System.Web;
using Microsoft.Data.Edm;
using Microsoft.Data.Edm.Library;
using Microsoft.Data.OData;
using Microsoft.Data.OData.Atom;
using Microsoft.Data.OData.Query;
using Microsoft.Data.OData.Query.SemanticAst;

namespace System.Data.Services
{
    public class DataService<T> : IHttpHandler
    {
        static readonly Dictionary<Type, DataServiceConfiguration> configurations = new Dictionary<Type, DataServiceConfiguration>();

        public bool IsReusable
        {
            get { return false; }
        }

        public void ProcessRequest(HttpContext context)
        {
            DataServiceConfiguration config = Configuration();
            string path = context.Request.Path;
            int end = path.IndexOf(".svc", StringComparison.OrdinalIgnoreCase) + ".svc".Length;
            Uri serviceRoot = new Uri(context.Request.Url, path.Substring(0, end) + "/");
            ODataVersion version = (ODataVersion)Enum.Parse(typeof(ODataVersion), config.DataServiceBehavior.MaxProtocolVersion.ToString());
            ODataMessageWriterSettings settings = new ODataMessageWriterSettings { Version = version, BaseUri = serviceRoot };
            // Responses are always Atom here, whatever the Accept header asks, whereas WCF Data
            // Services can also answer in JSON.
            settings.SetContentType(ODataFormat.Atom);
            ResponseMessage response = new ResponseMessage(context.Response);

            // The context comes straight from T's parameterless constructor; WCF Data Services
            // instead calls its overridable CreateDataSource, which this stub does not offer.
            using (ObjectContext source = (ObjectContext)(object)Activator.CreateInstance<T>())
            {
                MetadataWorkspace workspace = source.MetadataWorkspace;
                workspace.LoadFromAssembly(typeof(T).Assembly);
                List<EntitySet> sets = workspace.GetEntityContainer(source.DefaultContainerName, DataSpace.CSpace).BaseEntitySets
                    .OfType<EntitySet>().Where(s => config.RightsOf(s.Name) != EntitySetRights.None).ToList();
                EdmModel model = Model(source.DefaultContainerName, sets);

                using (ODataMessageWriter writer = new ODataMessageWriter(response, settings, model))
                {
                    // Only reads are served: the access rules hold no write right.
                    if (context.Request.HttpMethod != "GET" && context.Request.HttpMethod != "HEAD")
                    {
                        Error(writer, response, HttpStatusCode.Forbidden, "Forbidden");
                        return;
                    }
                    // Any $ option, such as $filter, $orderby or $top, gets 501 here, whereas WCF
                    // Data Services evaluates them.
                    if (context.Request.QueryString.AllKeys.Any(k => k != null && k.StartsWith("$")))
                    {
                        Error(writer, response, HttpStatusCode.NotImplemented, "Query options are not supported.");
                        return;
                    }
                    if (path.Substring(end).Trim('/').Length == 0)
                    {
                        writer.WriteServiceDocument(new ODataWorkspace
                        {
                            Collections = sets.Select(s => new ODataResourceCollectionInfo { Name = s.Name, Url = new Uri(s.Name, UriKind.Relative) }).ToList()
                        });
                        return;
                    }

                    ODataPath odataPath;
                    try
                    {
                        odataPath = new ODataUriParser(model, serviceRoot).ParsePath(context.Request.Url);
                    }
                    catch (ODataException e)
                    {
                        Error(writer, response, e is ODataUnrecognizedPathException ? HttpStatusCode.NotFound : HttpStatusCode.BadRequest, e.Message);
                        return;
                    }
                    EntitySetSegment setSegment = odataPath.FirstSegment as EntitySetSegment;
                    KeySegment keySegment = odataPath.Count == 2 ? odataPath.LastSegment as KeySegment : null;
                    // Paths such as $metadata, Set/$count or a single property of an entity end in
                    // 501 here; WCF Data Services serves each of them.
                    if (setSegment == null || odataPath.Count > 2 || (odataPath.Count == 2 && keySegment == null))
                    {
                        Error(writer, response, HttpStatusCode.NotImplemented, "Only the service document, entity sets and entities by key are served.");
                        return;
                    }
                    EntitySet set = sets.Single(s => s.Name == setSegment.EntitySet.Name);
                    EntitySetRights needed = keySegment == null ? EntitySetRights.ReadMultiple : EntitySetRights.ReadSingle;
                    if ((config.RightsOf(set.Name) & needed) == 0)
                    {
                        Error(writer, response, HttpStatusCode.Forbidden, "Forbidden");
                        return;
                    }

                    ODataWriter entryWriter;
                    if (keySegment == null)
                    {
                        entryWriter = writer.CreateODataFeedWriter(setSegment.EntitySet, setSegment.EntitySet.ElementType);
                        ODataFeed feed = new ODataFeed { Id = new Uri(serviceRoot, set.Name).AbsoluteUri };
                        feed.SetAnnotation(new AtomFeedMetadata { Title = set.Name });
                        entryWriter.WriteStart(feed);
                        foreach (object entity in Query(source, set))
                        {
                            entryWriter.WriteStart(Entry(source, set, entity, serviceRoot, version));
                            entryWriter.WriteEnd();
                        }
                        entryWriter.WriteEnd();
                        return;
                    }
                    object found;
                    if (!source.TryGetObjectByKey(new EntityKey(source.DefaultContainerName + "." + set.Name, keySegment.Keys), out found))
                    {
                        Error(writer, response, HttpStatusCode.NotFound, "Resource not found for the segment '" + set.Name + "'.");
                        return;
                    }
                    entryWriter = writer.CreateODataEntryWriter(setSegment.EntitySet, setSegment.EntitySet.ElementType);
                    entryWriter.WriteStart(Entry(source, set, found, serviceRoot, version));
                    entryWriter.WriteEnd();
                }
            }
        }

        // Runs the service class's static InitializeService once per service class, as WCF Data Services does.
        DataServiceConfiguration Configuration()
        {
            lock (configurations)
            {
                DataServiceConfiguration config;
                if (!configurations.TryGetValue(GetType(), out config))
                {
                    config = new DataServiceConfiguration();
                    // Only a static InitializeService taking DataServiceConfiguration is found;
                    // WCF Data Services also accepts the form taking IDataServiceConfiguration.
                    MethodInfo initialize = GetType().GetMethod("InitializeService", BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.Static,
                        null, new[] { typeof(DataServiceConfiguration) }, null);
                    if (initialize != null)
                        initialize.Invoke(null, new object[] { config });
                    configurations.Add(GetType(), config);
                }
                return config;
            }
        }

        // The OData model of the served sets, from the context's conceptual model (entity types, keys, primitive properties).
        static EdmModel Model(string containerName, List<EntitySet> sets)
        {
            EdmModel model = new EdmModel();
            EdmEntityContainer container = new EdmEntityContainer(sets.Select(s => s.ElementType.NamespaceName).FirstOrDefault() ?? containerName, containerName);
            foreach (EntitySet set in sets)
            {
                EdmEntityType type = new EdmEntityType(set.ElementType.NamespaceName, set.ElementType.Name);
                foreach (System.Data.Metadata.Edm.EdmProperty property in set.ElementType.Properties)
                {
                    EdmPrimitiveTypeKind kind = (EdmPrimitiveTypeKind)Enum.Parse(typeof(EdmPrimitiveTypeKind), ((PrimitiveType)property.TypeUsage.EdmType).PrimitiveTypeKind.ToString());
                    EdmStructuralProperty edmProperty = type.AddStructuralProperty(property.Name, kind, property.Nullable);
                    if (set.ElementType.KeyMembers.Contains(property.Name))
                        type.AddKeys(edmProperty);
                }
                model.AddElement(type);
                container.AddEntitySet(set.Name, type);
            }
            model.AddElement(container);
            return model;
        }

        // Every entity of a set: the context's ObjectSet of the set's CLR type.
        static IEnumerable<object> Query(ObjectContext source, EntitySet set)
        {
            ObjectItemCollection objectItems = (ObjectItemCollection)source.MetadataWorkspace.GetItemCollection(DataSpace.OSpace);
            Type clrType = objectItems.GetClrType((StructuralType)source.MetadataWorkspace.GetObjectSpaceType(set.ElementType));
            MethodInfo createObjectSet = typeof(ObjectContext).GetMethods()
                .Single(m => m.Name == "CreateObjectSet" && m.GetParameters().Length == 1).MakeGenericMethod(clrType);
            return ((System.Collections.IEnumerable)createObjectSet.Invoke(source, new object[] { set.Name })).Cast<object>().ToList();
        }

        static ODataEntry Entry(ObjectContext source, EntitySet set, object entity, Uri serviceRoot, ODataVersion version)
        {
            ObjectStateEntry state = source.ObjectStateManager.GetObjectStateEntry(entity);
            EntityKeyMember[] key = state.EntityKey.EntityKeyValues;
            string keyText = key.Length == 1
                ? ODataUriUtils.ConvertToUriLiteral(key[0].Value, version)
                : string.Join(",", key.Select(k => k.Key + "=" + ODataUriUtils.ConvertToUriLiteral(k.Value, version)));
            Uri link = new Uri(set.Name + "(" + keyText + ")", UriKind.Relative);
            return new ODataEntry
            {
                TypeName = set.ElementType.FullName,
                Id = new Uri(serviceRoot, link).AbsoluteUri,
                EditLink = link,
                Properties = set.ElementType.Properties.Select(p => new ODataProperty
                {
                    Name = p.Name,
                    Value = state.CurrentValues[p.Name] is DBNull ? null : state.CurrentValues[p.Name]
                }).ToList()
            };
        }

        static void Error(ODataMessageWriter writer, ResponseMessage response, HttpStatusCode status, string message)
        {
            response.StatusCode = (int)status;
            // Error bodies never carry exception details here; WCF Data Services adds them when
            // the configuration's UseVerboseErrors is set.
            writer.WriteError(new ODataError { Message = message }, false);
        }

        // The HTTP response as ODataLib writes it.
        sealed class ResponseMessage : IODataResponseMessage
        {
            readonly HttpResponse response;
            readonly Dictionary<string, string> headers = new Dictionary<string, string>();

            public ResponseMessage(HttpResponse response)
            {
                this.response = response;
            }

            public IEnumerable<KeyValuePair<string, string>> Headers
            {
                get { return headers; }
            }

            public int StatusCode
            {
                get { return response.StatusCode; }
                set { response.StatusCode = value; }
            }

            public string GetHeader(string headerName)
            {
                string value;
                return headers.TryGetValue(headerName, out value) ? value : null;
            }

            public void SetHeader(string headerName, string headerValue)
            {
                headers[headerName] = headerValue;
                if (headerName == "Content-Type")
                    response.ContentType = headerValue;
                else
                    response.AppendHeader(headerName, headerValue);
            }

            public Stream GetStream()
            {
                return response.OutputStream;
            }
        }
    }
}
