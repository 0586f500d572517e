// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// The C# reports import these namespaces (using lines) and use nothing from them. C# needs each namespace to exist,
// so each holds one internal marker type and nothing else.

namespace Stimulsoft.Base.Context
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Base.Localization
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Controls.Win.DotNetBar
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Components.Table
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.CrossTab
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Design
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Dialogs
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Maps
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Options
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Styles
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Table
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Units
{
    internal static class ImportedNamespace
    {
    }
}
