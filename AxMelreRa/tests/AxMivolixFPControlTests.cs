/*
 * Checks that FPError raised through the event multicaster reaches the control's FPError handlers
 * with the control as sender, and that values a handler writes into the arguments come back
 * through the ref parameters.
 */
using AxMelreRa;
using Xunit;

public class AxMivolixFPControlTests
{
    [Fact]
    public void FPErrorFromTheControlReachesTheHandlerAndItsValuesGoBack()
    {
        var control = new AxMivolixFPControl();
        short seenLevel = 0;
        int seenCode = 0;
        control.FPError += (sender, e) =>
        {
            Assert.Same(control, sender);
            seenLevel = e.errorLevel;
            seenCode = e.errorCode;
            e.errorLevel = 0;
            e.errorCode = 7;
        };
        short level = 2;
        int code = 1100;

        new AxMivolixFPControlEventMulticaster(control).FPError(ref level, ref code);

        Assert.Equal((short)2, seenLevel);
        Assert.Equal(1100, seenCode);
        // The handler overwrote 2 and 1100 with 0 and 7, so the ref locals must now hold those.
        Assert.Equal((short)0, level);
        Assert.Equal(7, code);
    }
}
