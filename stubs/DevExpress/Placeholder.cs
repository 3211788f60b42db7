// Stand-in for DevExpress (see README.md): filled in by the stand-in issues.
namespace DevExpress { }
