// Stand-in for the fiscal printer and its ActiveX control, a device and its Windows driver that
// are not rebuilt. It answers only the members that the program and the library's example call;
// any other member throws NotSupportedException naming it. The one simulated printer comes from
// the XML file named by the environment variable MIVOLIX_FP_STANDIN_PRINTER (stubs/printer.xml);
// without the variable or the file, no printer is attached.
namespace AxMelreRa
{
    using System;
    using System.IO;
    using System.Runtime.Remoting.Messaging;
    using System.Runtime.Remoting.Proxies;
    using System.Xml;
    using MelreRa;

    internal sealed class FiscalPrinterStandIn : RealProxy
    {
        private readonly __MivolixFPControl sink;
        private readonly XmlElement printer;
        private enumEPS_COMM_MODALITY commModality;
        private string remotePrinterIPAddress = "";
        private short remotePrinterTCPPortNumber;
        private string lastRTDeviceType = "";
        private string lastOEM = "";
        private string lastModel = "";
        private int lastMatrFisc;

        internal FiscalPrinterStandIn(__MivolixFPControl sink) : base(typeof(_MivolixFPControl))
        {
            this.sink = sink;
            string path = Environment.GetEnvironmentVariable("MIVOLIX_FP_STANDIN_PRINTER");
            if (!string.IsNullOrEmpty(path) && File.Exists(path))
            {
                XmlDocument document = new XmlDocument();
                document.Load(path);
                printer = document.DocumentElement;
            }
        }

        internal _MivolixFPControl Control
        {
            get { return (_MivolixFPControl)GetTransparentProxy(); }
        }

        public override IMessage Invoke(IMessage msg)
        {
            IMethodCallMessage call = (IMethodCallMessage)msg;
            object result = null;
            switch (call.MethodName)
            {
                case "set_COMM_Modality": commModality = (enumEPS_COMM_MODALITY)call.GetArg(0); break;
                case "get_COMM_Modality": result = commModality; break;
                case "set_RemotePrinterIPAddress": remotePrinterIPAddress = (string)call.GetArg(0); break;
                case "get_RemotePrinterIPAddress": result = remotePrinterIPAddress; break;
                case "set_RemotePrinterTCPPortNumber": remotePrinterTCPPortNumber = (short)call.GetArg(0); break;
                case "get_RemotePrinterTCPPortNumber": result = remotePrinterTCPPortNumber; break;
                case "get_LastRTDeviceType": result = lastRTDeviceType; break;
                case "get_LastOEM": result = lastOEM; break;
                case "get_LastModel": result = lastModel; break;
                case "get_LastMatrFisc": result = lastMatrFisc; break;
                case "opReadStatoRT":
                    result = Operation(delegate { lastRTDeviceType = printer.GetAttribute("rtDeviceType"); });
                    break;
                case "opReadMatrFisc":
                    result = Operation(delegate
                    {
                        lastOEM = printer.GetAttribute("oem");
                        lastModel = printer.GetAttribute("model");
                        lastMatrFisc = int.Parse(printer.GetAttribute("fiscalNumber"));
                    });
                    break;
                default:
                    return new ReturnMessage(new NotSupportedException("The stand-in printer control does not answer " + call.MethodName + "."), call);
            }
            return new ReturnMessage(result, null, 0, call.LogicalCallContext, call);
        }

        /// <summary>
        /// Runs the reading when the control's settings reach the printer and returns 0;
        /// otherwise returns the error of the control's channel and raises FPError with it.
        /// </summary>
        private short Operation(Action read)
        {
            if (Reached())
            {
                read();
                return (short)enumEPS_OP_RETVALUE.OP_OK;
            }
            enumEPS_OP_RETVALUE error = commModality == enumEPS_COMM_MODALITY.EPS_TCP_COMM ? enumEPS_OP_RETVALUE.OP_ERR_TCPCONNFAILED
                : commModality == enumEPS_COMM_MODALITY.EPS_USB_COMM ? enumEPS_OP_RETVALUE.OP_ERR_USBCONNFAILED
                : enumEPS_OP_RETVALUE.OP_ERR_PORTCLOSE;
            short errorLevel = (short)error;
            int errorCode = 0;
            sink.FPError(ref errorLevel, ref errorCode);
            return (short)error;
        }

        private bool Reached()
        {
            if (printer == null)
            {
                return false;
            }
            switch (printer.GetAttribute("channel"))
            {
                case "serial": return commModality == enumEPS_COMM_MODALITY.EPS_SERIAL_COMM;
                case "usb": return commModality == enumEPS_COMM_MODALITY.EPS_USB_COMM;
                case "lan":
                    return commModality == enumEPS_COMM_MODALITY.EPS_TCP_COMM
                        && remotePrinterIPAddress == printer.GetAttribute("ipAddress")
                        && remotePrinterTCPPortNumber.ToString() == printer.GetAttribute("tcpPort");
                default: return false;
            }
        }
    }
}
