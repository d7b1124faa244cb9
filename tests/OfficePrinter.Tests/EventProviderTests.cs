using System.Collections.Generic;
using Xunit;

// Each provider over the Office stand-in: two handlers added on one event are both called with the
// arguments the host raises; a removed one is no longer called, once both are removed the host
// holds no sink, and removing one again then does nothing.
public class EventProviderTests
{
    [Fact]
    public void ExcelEventSinkAttachesHandlers()
    {
        var host = new OfficeHost(typeof(ExcelEventSinks.AppEvents));
        var provider = new ExcelEventSinks.ExcelEventSink(host);
        var calls = new List<string>();
        ExcelEventSinks.SheetActivateHandler a = sh => calls.Add("a" + sh), b = sh => calls.Add("b" + sh);
        provider.add_SheetActivate(a);
        provider.add_SheetActivate(b);
        host.Raise(typeof(ExcelEventSinks.AppEvents), "SheetActivate", "Sheet1");
        provider.remove_SheetActivate(a);
        host.Raise(typeof(ExcelEventSinks.AppEvents), "SheetActivate", "Sheet2");
        Assert.Equal(new[] { "aSheet1", "bSheet1", "bSheet2" }, calls);
        provider.remove_SheetActivate(b);
        provider.remove_SheetActivate(b);
        Assert.Equal(0, host.SinkCount(typeof(ExcelEventSinks.AppEvents)));
    }

    [Fact]
    public void WordApplicationEventSinkAttachesHandlers()
    {
        var host = new OfficeHost(typeof(ConnectionEntries.IDocumentEvents));
        var provider = new ComEventSinks.WordApplicationEventSink(host);
        var calls = new List<string>();
        ConnectionEntries.MailMergeBeforeMergeDelegate a = (xf9pwPkNrKMxHgBClQm2.Document d, int s, int e, ref bool c) => calls.Add("a" + s + e),
            b = (xf9pwPkNrKMxHgBClQm2.Document d, int s, int e, ref bool c) => { calls.Add("b" + s + e); c = true; };
        provider.MailMergeBeforeMerge += a;
        provider.MailMergeBeforeMerge += b;
        var args = new object[] { null, 1, 5, false };
        host.Raise(typeof(ConnectionEntries.IDocumentEvents), "MailMergeBeforeMerge", args);
        provider.MailMergeBeforeMerge -= a;
        host.Raise(typeof(ConnectionEntries.IDocumentEvents), "MailMergeBeforeMerge", null, 6, 9, false);
        Assert.Equal(new[] { "a15", "b15", "b69" }, calls);
        Assert.True((bool)args[3]);
        provider.MailMergeBeforeMerge -= b;
        provider.MailMergeBeforeMerge -= b;
        Assert.Equal(0, host.SinkCount(typeof(ConnectionEntries.IDocumentEvents)));
    }

    [Fact]
    public void PresentationEventSinkAttachesHandlers()
    {
        var host = new OfficeHost(typeof(PresentationEvents.EApplication));
        var provider = new PresentationEvents.PresentationEventSink(host);
        var calls = new List<string>();
        PresentationEvents.PresentationSyncHandler a = (p, s) => calls.Add("a" + (int)s), b = (p, s) => calls.Add("b" + (int)s);
        provider.add_PresentationSync(a);
        provider.add_PresentationSync(b);
        host.Raise(typeof(PresentationEvents.EApplication), "PresentationSync", null, (DocumentSyncState)3);
        provider.remove_PresentationSync(a);
        host.Raise(typeof(PresentationEvents.EApplication), "PresentationSync", null, (DocumentSyncState)4);
        Assert.Equal(new[] { "a3", "b3", "b4" }, calls);
        provider.remove_PresentationSync(b);
        provider.remove_PresentationSync(b);
        Assert.Equal(0, host.SinkCount(typeof(PresentationEvents.EApplication)));
    }

    [Fact]
    public void ChartEventSinkAttachesHandlers()
    {
        var host = new OfficeHost(typeof(ChartEvents.ChartEventsBase));
        var provider = new ConnectionPointEvents.EventSink(host);
        var calls = new List<string>();
        ChartEvents.SeriesChangeHandler a = (s, p) => calls.Add("a" + s + p), b = (s, p) => calls.Add("b" + s + p);
        provider.SeriesChange += a;
        provider.SeriesChange += b;
        host.Raise(typeof(ChartEvents.ChartEventsBase), "SeriesChange", 2, 7);
        provider.SeriesChange -= a;
        host.Raise(typeof(ChartEvents.ChartEventsBase), "SeriesChange", 3, 1);
        Assert.Equal(new[] { "a27", "b27", "b31" }, calls);
        provider.SeriesChange -= b;
        provider.SeriesChange -= b;
        Assert.Equal(0, host.SinkCount(typeof(ChartEvents.ChartEventsBase)));
    }
}
