// Example host of AxMivolixFPControl: reads the fiscal printer's model and fiscal serial number.
// Usage: AxMelreRa.Example serial|lan|usb [ipAddress tcpPort]
using System;
using System.Windows.Forms;
using AxMelreRa;
using MelreRa;

static class Program
{
    [STAThread]
    static int Main(string[] args)
    {
        // exitCode stays 1 unless the Shown handler reads the printer successfully, so a failed
        // read or an exception leaves the process reporting failure.
        int exitCode = 1;
        Form form = new Form();
        AxMivolixFPControl printer = new AxMivolixFPControl();
        form.Controls.Add(printer);
        printer.FPError += (sender, e) =>
            Console.WriteLine("FPError: level {0} ({1}), code {2}", e.errorLevel, (enumEPS_OP_RETVALUE)e.errorLevel, e.errorCode);
        // Setup runs in Shown, after the form and the control it holds have been created, and the
        // handler closes the form itself.
        form.Shown += delegate
        {
            // Any first argument other than lan or usb, serial included, selects the serial link.
            switch (args[0])
            {
                case "lan":
                    printer.COMM_Modality = enumEPS_COMM_MODALITY.EPS_TCP_COMM;
                    printer.RemotePrinterIPAddress = args[1];
                    // short.Parse throws for non-numeric text or a port above 32767.
                    printer.RemotePrinterTCPPortNumber = short.Parse(args[2]);
                    break;
                case "usb":
                    printer.COMM_Modality = enumEPS_COMM_MODALITY.EPS_USB_COMM;
                    break;
                default:
                    printer.COMM_Modality = enumEPS_COMM_MODALITY.EPS_SERIAL_COMM;
                    break;
            }
            // Only a reply of 0 counts as success; LastModel and LastMatrFisc are read after it.
            if (printer.opReadMatrFisc(1) == 0)
            {
                Console.WriteLine("Model: {0}, fiscal serial number: {1}", printer.LastModel, printer.LastMatrFisc);
                exitCode = 0;
            }
            // Closing the form ends Application.Run, so Main then returns exitCode.
            form.Close();
        };
        Application.Run(form);
        return exitCode;
    }
}
