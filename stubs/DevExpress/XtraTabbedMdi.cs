// Stand-in for DevExpress.XtraTabbedMdi (see README.md, Stand-ins): only imported by the input pane.
namespace DevExpress.XtraTabbedMdi { internal static class Namespace { } }
