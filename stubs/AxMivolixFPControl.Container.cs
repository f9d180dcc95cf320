// Stand-in for the ActiveX container, which Mono's AxHost lacks off Windows: it plays the part
// that Windows' control hosting plays for AttachInterfaces and CreateSink. Compiled into
// AxInterop.MelreRa off Windows only.
namespace AxMelreRa
{
    public partial class AxMivolixFPControl
    {
        /// <summary>
        /// Creates the stand-in printer control once, puts it in ocx and connects eventMulticaster
        /// to it as the control's event sink. The base, which throws off Windows, is not called,
        /// so the control has no window of its own.
        /// </summary>
        protected override void CreateHandle()
        {
            if (ocx != null)
            {
                return;
            }
            eventMulticaster = new AxMivolixFPControlEventMulticaster(this);
            ocx = new FiscalPrinterStandIn(eventMulticaster).Control;
        }
    }
}
