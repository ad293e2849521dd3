// xsp4 stand-in build step: Debian's xsp4 4.2 (mono-xsp4) names Mono.Security.Protocol.Tls, which Mono 6.8 dropped, so
// it stops at start with a TypeLoadException. This writes a copy of the installed xsp4.exe whose references to those
// types point at Xsp4Tls.dll instead; nothing else changes.
// Usage: Xsp4Patch <installed xsp4.exe> <Xsp4Tls.dll> <output xsp4.exe>
using Mono.Cecil;

if (args.Length != 3)
{
    Console.Error.WriteLine("usage: Xsp4Patch <xsp4.exe> <Xsp4Tls.dll> <output.exe>");
    return 2;
}
var module = ModuleDefinition.ReadModule(args[0]);
AssemblyNameReference tls;
using (var tlsAssembly = AssemblyDefinition.ReadAssembly(args[1]))
{
    tls = new AssemblyNameReference(tlsAssembly.Name.Name, tlsAssembly.Name.Version);
}
module.AssemblyReferences.Add(tls);
var moved = 0;
foreach (var type in module.GetTypeReferences())
{
    if (type.Namespace == "Mono.Security.Protocol.Tls" && type.DeclaringType == null)
    {
        type.Scope = tls;
        moved++;
    }
}
// The copy can't carry the original strong-name signature.
module.Assembly.Name.PublicKey = Array.Empty<byte>();
module.Attributes &= ~ModuleAttributes.StrongNameSigned;
module.Write(args[2]);
Console.WriteLine($"xsp4: {moved} TLS type references now point at {tls.Name}");
return 0;
