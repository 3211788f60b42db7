// Stand-in for the DevExpress.UserSkins skin libraries (see README.md, Stand-ins): the types whose
// assemblies Mainform registers; the skins themselves are not rebuilt.
namespace DevExpress.UserSkins
{
    public class BonusSkins { }
    public class OfficeSkins { }
}
