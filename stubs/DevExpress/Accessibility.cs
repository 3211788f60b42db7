// Stand-in for DevExpress.Accessibility (see README.md, Stand-ins): only imported by Mainform.
namespace DevExpress.Accessibility { internal static class Namespace { } }
