// Stands in for the resources of System.Data.Entity (EF4) that Mono's build of it lacks: the CSDL/SSDL/MSL schemas and the
// SqlClient provider manifest. Copies Mono's System.Data.Entity.dll, adds the same-named resources from EntityFramework 6.4.4
// (its DLLs are copied beside this tool into ef6/), drops the HierarchyId type and its functions (EF4 rejects them) from the
// SqlClient provider manifest, and puts the copy into a private GAC: mono EntityFrameworkResources.exe GAC_PREFIX (then MONO_GAC_PREFIX=GAC_PREFIX).
// gacutil -i refuses the copy ("Strong name cannot be verified"), so the file goes into the GAC's folder layout directly.
using System;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using Mono.Cecil;

class Program
{
    static void Main(string[] args)
    {
        string prefix = Path.GetFullPath(args[0]);
        string ef6 = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ef6");
        string folder = Path.Combine(prefix, "lib/mono/gac/System.Data.Entity/4.0.0.0__b77a5c561934e089");
        Directory.CreateDirectory(folder);
        string output = Path.Combine(folder, "System.Data.Entity.dll");

        using (var assembly = AssemblyDefinition.ReadAssembly("/usr/lib/mono/4.5/System.Data.Entity.dll"))
        {
            var resources = assembly.MainModule.Resources;
            foreach (string file in new[] { "EntityFramework.dll", "EntityFramework.SqlServer.dll" })
                using (var ef = AssemblyDefinition.ReadAssembly(Path.Combine(ef6, file)))
                    foreach (var resource in ef.MainModule.Resources.OfType<EmbeddedResource>())
                    {
                        if (!resource.Name.StartsWith("System.Data.Resources.") || resources.Any(r => r.Name == resource.Name)) continue;
                        byte[] data = resource.GetResourceData();
                        if (resource.Name == "System.Data.Resources.SqlClient.SqlProviderServices.ProviderManifest.xml")
                            data = DropHierarchyId(data);
                        resources.Add(new EmbeddedResource(resource.Name, ManifestResourceAttributes.Public, data));
                    }
            assembly.Write(output + ".new");
        }
        File.Delete(output); // not overwritten in place: running programs may have the old one mapped
        File.Move(output + ".new", output);
        Console.WriteLine(output);
    }

    static byte[] DropHierarchyId(byte[] data)
    {
        XDocument manifest;
        using (var stream = new MemoryStream(data)) manifest = XDocument.Load(stream);
        manifest.Descendants().Where(e => (e.Name.LocalName == "Type" && (string)e.Attribute("PrimitiveTypeKind") == "HierarchyId")
            || (e.Name.LocalName == "Function" && e.Descendants().Any(p => (string)p.Attribute("Type") == "HierarchyId"))).ToList().Remove();
        using (var stream = new MemoryStream())
        {
            manifest.Save(stream);
            return stream.ToArray();
        }
    }
}
