using System.Windows.Forms;
using AxFOXITREADEROCXLib;
using Xunit;

public class AxFoxitReaderOCXTests {

    // Mono has no ActiveX, so no control attaches; these are the calls made before one is.
    [Fact]
    public void OpenFileBeforeAttachRaisesInvalidState() {
        var ax = new AxFoxitReaderOCX();
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => ax.OpenFile("/tmp/a.pdf"));
    }

    [Fact]
    public void AboutBoxBeforeAttachRaisesInvalidState() {
        var ax = new AxFoxitReaderOCX();
        Assert.Throws<AxHost.InvalidActiveXStateException>(() => ax.AboutBox());
    }
}
