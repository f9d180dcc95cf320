/*
 * Passes each printer operation through to the ActiveX control held in the shared ocx field and
 * hands the control's short reply back unchanged. Every method works the same way. It first checks
 * that ocx is set and throws AxHost.InvalidActiveXStateException with its own name when it is not.
 * It then forwards its arguments in declared order to the ocx member of the same name and returns
 * that member's result. No other state is read or written, and no method calls another, so any
 * order of operations the printer needs is left to the caller and the control. All methods are
 * virtual, so a derived control can replace one operation without touching the rest.
 */
using Microsoft.VisualBasic;
using System.Windows.Forms;

namespace AxMelreRa
{
    public partial class AxMivolixFPControl : AxHost
    {

        /// <summary>
        /// PrinterReset takes only the operator code and returns whatever short the control gives
        /// back. No try/catch surrounds the call, so any exception raised inside the control
        /// reaches the caller unchanged.
        /// </summary>
        public virtual short PrinterReset(short operatorCode)
        {
            // Checking ocx first means an unready control produces an InvalidActiveXStateException
            // naming the method, rather than a NullReferenceException from the call below. The
            // check runs before any argument is used.
            if (ocx == null)
            {
                // The exception carries the method name string and MethodInvoke, which tell the
                // caller which operation was attempted. Every method below repeats this with its
                // own literal, so the string must be updated by hand if a method is renamed.
                throw new AxHost.InvalidActiveXStateException("PrinterReset", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            // The result is returned without inspection, so a nonzero or negative reply never
            // becomes an exception here; callers must test it themselves.
            return ocx.PrinterReset(operatorCode);
        }
        /// <summary>
        /// Forwards operatorCode and then requiredOperator. Both are short, so swapping them at a
        /// call site still compiles and sends the values to the control in the wrong slots.
        /// </summary>
        public virtual short opXTotOprPer(short operatorCode, short requiredOperator)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opXTotOprPer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opXTotOprPer(operatorCode, requiredOperator);
        }
        /// <summary>
        /// opXTotOreGior and opXTotOrePer, which follows, both take a single operatorCode and
        /// differ only in the ocx member they reach. Calling the wrong one is therefore never
        /// caught by the compiler.
        /// </summary>
        public virtual short opXTotOreGior(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opXTotOreGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opXTotOreGior(operatorCode);
        }
        /// <summary>
        /// Twin of opXTotOreGior, with the same lone operatorCode; only the ocx member differs.
        /// </summary>
        public virtual short opXTotOrePer(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opXTotOrePer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opXTotOrePer(operatorCode);
        }
        /// <summary>
        /// Passes operatorCode and departmentCode untouched. A department code must fit in a short,
        /// at most 32767, so a caller holding it as an int needs an explicit cast before calling.
        /// </summary>
        public virtual short opXTotRepGior(short operatorCode, short departmentCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opXTotRepGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opXTotRepGior(operatorCode, departmentCode);
        }
        /// <summary>
        /// Same arguments as opXTotRepGior, forwarded to ocx.opXTotRepPer. No range check on
        /// departmentCode is made here; the control alone decides what it accepts.
        /// </summary>
        public virtual short opXTotRepPer(short operatorCode, short departmentCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opXTotRepPer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opXTotRepPer(operatorCode, departmentCode);
        }
        /// <summary>
        /// opZChiusuraFisc forwards only the operator code and records nothing about having been
        /// called. Nothing in this class stops two calls in a row; any such rule must live in the
        /// caller or the control.
        /// </summary>
        public virtual short opZChiusuraFisc(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZChiusuraFisc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZChiusuraFisc(operatorCode);
        }
        /// <summary>
        /// Single operatorCode, passed straight through. It shares its signature with opZTotFinPer
        /// further down, so the method name is the only thing telling the two apart.
        /// </summary>
        public virtual short opZTotFinGior(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotFinGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotFinGior(operatorCode);
        }
        /// <summary>
        /// Forwards operatorCode and then codPLU. Because codPLU is a short, codes above 32767
        /// cannot be expressed here, whereas GetPrintResetPluTotalsExt also accepts an ean13
        /// string.
        /// </summary>
        public virtual short opZTotPLUGior(short operatorCode, short codPLU)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotPLUGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotPLUGior(operatorCode, codPLU);
        }
        /// <summary>
        /// Four arguments go through in order: operatorCode, registerOperation, codPLUExt and
        /// ean13. The ean13 string is passed exactly as given, including null or an empty string,
        /// with no length or digit check in this layer.
        /// </summary>
        public virtual short GetPrintResetPluTotalsExt(short operatorCode, short registerOperation, short codPLUExt, string ean13)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("GetPrintResetPluTotalsExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.GetPrintResetPluTotalsExt(operatorCode, registerOperation, codPLUExt, ean13);
        }
        /// <summary>
        /// Reaches ocx.opZTotOreGior with operatorCode alone. Its X-prefixed twin opXTotOreGior has
        /// an identical signature, so the two can be confused without any compile error.
        /// </summary>
        public virtual short opZTotOreGior(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotOreGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotOreGior(operatorCode);
        }
        /// <summary>
        /// Same signature as opXTotOprPer and opZTotOprPer: operatorCode first, requiredOperator
        /// second, both forwarded untouched.
        /// </summary>
        public virtual short opZTotOprGior(short operatorCode, short requiredOperator)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotOprGior", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotOprGior(operatorCode, requiredOperator);
        }
        /// <summary>
        /// Differs from opZTotFinGior only in the ocx member it invokes; the single operatorCode is
        /// passed unchanged.
        /// </summary>
        public virtual short opZTotFinPer(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotFinPer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotFinPer(operatorCode);
        }
        /// <summary>
        /// Mirrors opZTotPLUGior, sending operatorCode and codPLU on in that order. The same 32767
        /// ceiling on codPLU applies because it is a short.
        /// </summary>
        public virtual short opZTotPLUPer(short operatorCode, short codPLU)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotPLUPer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotPLUPer(operatorCode, codPLU);
        }
        /// <summary>
        /// Single-argument pass-through. Like every method here, it returns the control's reply
        /// without reading it.
        /// </summary>
        public virtual short opZTotOrePer(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotOrePer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotOrePer(operatorCode);
        }
        /// <summary>
        /// operatorCode and requiredOperator reach the control in declared order. Nothing here
        /// compares the two, so passing the same value for both goes through unchanged.
        /// </summary>
        public virtual short opZTotOprPer(short operatorCode, short requiredOperator)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZTotOprPer", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZTotOprPer(operatorCode, requiredOperator);
        }
        /// <summary>
        /// zRepStart and zRepEnd are forwarded as a pair with no check that the start comes first.
        /// For example, zRepStart 10 with zRepEnd 5 reaches the control as is, and whatever it
        /// returns comes straight back.
        /// </summary>
        public virtual short opZFNumPro(short operatorCode, short zRepStart, short zRepEnd)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZFNumPro", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZFNumPro(operatorCode, zRepStart, zRepEnd);
        }
        /// <summary>
        /// The two dates travel after operatorCode as six separate shorts, in day, month, year
        /// order, start then end. Nothing here builds or checks a date, so a day of 31 with a month
        /// of 2 is passed on unchanged. A four-digit year fits easily in a short.
        /// </summary>
        public virtual short opZFDate(short operatorCode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZFDate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZFDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
        }
        /// <summary>
        /// Takes the same seven arguments as opZFDate, in the same order, and forwards them to a
        /// different ocx member. The two can be swapped without touching the argument list, so only
        /// the method name distinguishes them.
        /// </summary>
        public virtual short opZSommaSFDate(short operatorCode, short dDStart, short mMStart, short yYYYStart, short dDEnd, short mMEnd, short yYYYEnd)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZSommaSFDate", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZSommaSFDate(operatorCode, dDStart, mMStart, yYYYStart, dDEnd, mMEnd, yYYYEnd);
        }
        /// <summary>
        /// Forwards operatorCode only and returns the control's reply untouched.
        /// </summary>
        public virtual short opZFiscMem(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opZFiscMem", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opZFiscMem(operatorCode);
        }
        /// <summary>
        /// Begins the opReadTotaleFinanziario group. Each takes an MelreRa.enumEPS_PERIODO period,
        /// some add one short selector, and all return the control's short reply. Here the selector
        /// is departmentCode. C# lets an enum variable hold a value outside its named members, and
        /// such a value is passed on unchecked.
        /// </summary>
        public virtual short opReadTotaleFinanziarioReparto(MelreRa.enumEPS_PERIODO period, short departmentCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioReparto", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioReparto(period, departmentCode);
        }
        /// <summary>
        /// Takes the period only; the enum value is handed on with no mapping or validation.
        /// </summary>
        public virtual short opReadTotaleFinanziarioResi(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioResi", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioResi(period);
        }
        /// <summary>
        /// Same single-period shape as opReadTotaleFinanziarioResi, differing only in the ocx
        /// member called.
        /// </summary>
        public virtual short opReadTotaleFinanziarioStorni(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioStorni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioStorni(period);
        }
        /// <summary>
        /// Period-only reading. This layer neither retries nor falls back, so a failing call is
        /// reported once, by the returned short or by an exception from the control.
        /// </summary>
        public virtual short opReadTotaleFinanziarioCorrezioni(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioCorrezioni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioCorrezioni(period);
        }
        /// <summary>
        /// One enum argument, one ocx call. If the control throws, the exception leaves this method
        /// unchanged because nothing here catches it.
        /// </summary>
        public virtual short opReadTotaleFinanziarioAnnulliScontrino(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioAnnulliScontrino", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioAnnulliScontrino(period);
        }
        /// <summary>
        /// opReadTotaleFinanziarioScontiVal and opReadTotaleFinanziarioScontiPerc, which follows,
        /// share one signature and are told apart only by name.
        /// </summary>
        public virtual short opReadTotaleFinanziarioScontiVal(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiVal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioScontiVal(period);
        }
        /// <summary>
        /// Forwards the period to the Perc member exactly as received.
        /// </summary>
        public virtual short opReadTotaleFinanziarioScontiPerc(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontiPerc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioScontiPerc(period);
        }
        /// <summary>
        /// Like opReadTotaleFinanziarioMaggiorazioniVal further down, this takes only the period;
        /// the two differ only in which ocx member they reach.
        /// </summary>
        public virtual short opReadTotaleFinanziarioMaggiorazioniPerc(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioMaggiorazioniPerc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioMaggiorazioniPerc(period);
        }
        /// <summary>
        /// Period-only reading. It shares its signature with
        /// opReadTotaleFinanziarioRecCreditiAssegni further down.
        /// </summary>
        public virtual short opReadTotaleFinanziarioRecCreditiContanti(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRecCreditiContanti", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioRecCreditiContanti(period);
        }
        /// <summary>
        /// Adds currencyCode after period. Since period is an enum and currencyCode a short,
        /// swapping them fails to compile, unlike the all-short methods above.
        /// </summary>
        public virtual short opReadTotaleFinanziarioEntrateCont(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioEntrateCont", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioEntrateCont(period, currencyCode);
        }
        /// <summary>
        /// Takes the same period and currencyCode pair as opReadTotaleFinanziarioEntrateCont and
        /// sends both to the control unchanged.
        /// </summary>
        public virtual short opReadTotaleFinanziarioUsciteCont(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioUsciteCont", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioUsciteCont(period, currencyCode);
        }
        /// <summary>
        /// currencyCode is a short with no range check here. A value the control does not recognise
        /// shows up only in the returned short or in an exception from the control.
        /// </summary>
        public virtual short opReadTotaleFinanziarioContantiVal(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioContantiVal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioContantiVal(period, currencyCode);
        }
        /// <summary>
        /// Takes the period alone, without the currencyCode of opReadTotaleFinanziarioContantiVal
        /// above, so the two cannot be swapped without changing the call.
        /// </summary>
        public virtual short opReadTotaleFinanziarioContanti(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioContanti", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioContanti(period);
        }
        /// <summary>
        /// Single period argument. Nothing here caches a reading, so every call goes to the control
        /// again.
        /// </summary>
        public virtual short opReadTotaleFinanziarioRecCreditiAssegni(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRecCreditiAssegni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioRecCreditiAssegni(period);
        }
        /// <summary>
        /// Forwards period and then currencyCode, in that order, with no conversion.
        /// </summary>
        public virtual short opReadTotaleFinanziarioEntrateAssegni(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioEntrateAssegni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioEntrateAssegni(period, currencyCode);
        }
        /// <summary>
        /// Identical signature to opReadTotaleFinanziarioEntrateAssegni; only the ocx member
        /// differs.
        /// </summary>
        public virtual short opReadTotaleFinanziarioUsciteAssegni(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioUsciteAssegni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioUsciteAssegni(period, currencyCode);
        }
        /// <summary>
        /// Takes a currencyCode as well as the period, unlike opReadTotaleFinanziarioContanti,
        /// which has only the period.
        /// </summary>
        public virtual short opReadTotaleFinanziarioAssegni(MelreRa.enumEPS_PERIODO period, short currencyCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioAssegni", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioAssegni(period, currencyCode);
        }
        /// <summary>
        /// nCartaCC is forwarded as the second argument after period, with no range check in this
        /// layer.
        /// </summary>
        public virtual short opReadTotaleFinanziarioCredCC(MelreRa.enumEPS_PERIODO period, short nCartaCC)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioCredCC", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioCredCC(period, nCartaCC);
        }
        /// <summary>
        /// ticketNumber follows period. As a short it cannot exceed 32767, so larger values must be
        /// handled before calling.
        /// </summary>
        public virtual short opReadTotaleFinanziarioTicket(MelreRa.enumEPS_PERIODO period, short ticketNumber)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioTicket", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioTicket(period, ticketNumber);
        }
        /// <summary>
        /// vatCode follows period. The same two-argument shape is used by
        /// opReadTotaleFinanziarioTasseFatture further down.
        /// </summary>
        public virtual short opReadTotaleFinanziarioTasse(MelreRa.enumEPS_PERIODO period, short vatCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioTasse", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioTasse(period, vatCode);
        }
        /// <summary>
        /// Period only, passed straight to the control; the reply is returned unread.
        /// </summary>
        public virtual short opReadTotaleFinanziarioApertureCassetto(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioApertureCassetto", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioApertureCassetto(period);
        }
        /// <summary>
        /// Period-only reading. It sits beside opReadTotaleFinanziarioPrimoNrUltimoNrFattura and
        /// opReadTotaleFinanziarioTasseFatture, which reach other ocx members.
        /// </summary>
        public virtual short opReadTotaleFinanziarioFatture(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioFatture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioFatture(period);
        }
        /// <summary>
        /// Same single-enum shape as the neighbouring period-only readings; only the invoked member
        /// differs.
        /// </summary>
        public virtual short opReadTotaleFinanziarioRicevute(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioRicevute", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioRicevute(period);
        }
        /// <summary>
        /// First of three consecutive methods, ending with
        /// opReadTotaleFinanziarioScontriniNonFiscali, that share one signature and differ only in
        /// name.
        /// </summary>
        public virtual short opReadTotaleFinanziarioScontriniFiscali(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontriniFiscali", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioScontriniFiscali(period);
        }
        /// <summary>
        /// Second of the three same-signature readings; the period passes through unchanged.
        /// </summary>
        public virtual short opReadTotaleFinanziarioScontriniMemoriaFiscale(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontriniMemoriaFiscale", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioScontriniMemoriaFiscale(period);
        }
        /// <summary>
        /// Third of the three same-signature readings; as with the others, the reply is returned
        /// untouched.
        /// </summary>
        public virtual short opReadTotaleFinanziarioScontriniNonFiscali(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioScontriniNonFiscali", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioScontriniNonFiscali(period);
        }
        /// <summary>
        /// Period-only pass-through. This class keeps no count or state between readings.
        /// </summary>
        public virtual short opReadTotaleFinanziarioChiusureGiornaliere(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioChiusureGiornaliere", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioChiusureGiornaliere(period);
        }
        /// <summary>
        /// Period-only pass-through to ocx.opReadTotaleFinanziarioFiscaleGiornaliero, with the
        /// reply returned as is.
        /// </summary>
        public virtual short opReadTotaleFinanziarioFiscaleGiornaliero(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioFiscaleGiornaliero", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioFiscaleGiornaliero(period);
        }
        /// <summary>
        /// nContante follows period and is forwarded without any check on its value.
        /// </summary>
        public virtual short opReadTotaleFinanziarioContantiConDesc(MelreRa.enumEPS_PERIODO period, short nContante)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioContantiConDesc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioContantiConDesc(period, nContante);
        }
        /// <summary>
        /// The only method here that takes no argument. The ocx check is still made first, so an
        /// unready control yields the named exception rather than a null reference error.
        /// </summary>
        public virtual short opReadGranTotaleNdc()
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadGranTotaleNdc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadGranTotaleNdc();
        }
        /// <summary>
        /// Takes the period only, with the same shape and handling as the other period-only
        /// readings.
        /// </summary>
        public virtual short opReadTotaleFinanziarioNoteDiCredito(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioNoteDiCredito", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioNoteDiCredito(period);
        }
        /// <summary>
        /// Counterpart of opReadTotaleFinanziarioMaggiorazioniPerc above; the same period value can
        /// be passed to both.
        /// </summary>
        public virtual short opReadTotaleFinanziarioMaggiorazioniVal(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioMaggiorazioniVal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioMaggiorazioniVal(period);
        }
        /// <summary>
        /// Period only. Whatever the control returns comes back as a single short.
        /// </summary>
        public virtual short opReadTotaleFinanziarioPrimoNrUltimoNrFattura(MelreRa.enumEPS_PERIODO period)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioPrimoNrUltimoNrFattura", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioPrimoNrUltimoNrFattura(period);
        }
        /// <summary>
        /// Shares its period and vatCode shape with opReadTotaleFinanziarioTasse. Both arguments
        /// pass through untouched.
        /// </summary>
        public virtual short opReadTotaleFinanziarioTasseFatture(MelreRa.enumEPS_PERIODO period, short vatCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotaleFinanziarioTasseFatture", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotaleFinanziarioTasseFatture(period, vatCode);
        }
        /// <summary>
        /// Unlike the operator-driven methods, this takes no operatorCode, only codPLU, which is
        /// limited to the short range.
        /// </summary>
        public virtual short opReadTotItemAmountPLU(short codPLU)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadTotItemAmountPLU", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadTotItemAmountPLU(codPLU);
        }
        /// <summary>
        /// Forwards operatorCode only. The method's short reply is the whole output; this wrapper
        /// adds nothing to it.
        /// </summary>
        public virtual short opReadNumeroScontrino(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadNumeroScontrino", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadNumeroScontrino(operatorCode);
        }
        /// <summary>
        /// tipoBarcode and barcode follow operatorCode. The barcode string goes to the control
        /// exactly as given, null included, and no length or character check is made here.
        /// </summary>
        public virtual short opPrintBarcode(short operatorCode, short tipoBarcode, string barcode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opPrintBarcode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opPrintBarcode(operatorCode, tipoBarcode, barcode);
        }
        /// <summary>
        /// operatorCode-only pass-through whose reply is returned untouched.
        /// </summary>
        public virtual short opTestPrinter(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opTestPrinter", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opTestPrinter(operatorCode);
        }
        /// <summary>
        /// Ten arguments are forwarded in declared order: operatorCode, position, width, height,
        /// hRI, hRIF, extra1, extra2, typeBarcode, barcode. Six of them are shorts, so misordering
        /// them compiles silently. Note that typeBarcode comes ninth here, while opPrintBarcode
        /// takes its barcode type second.
        /// </summary>
        public virtual short opPrintBarcodeExtended(short operatorCode, short position, short width, short height, short hRI, short hRIF, string extra1, string extra2, short typeBarcode, string barcode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opPrintBarcodeExtended", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opPrintBarcodeExtended(operatorCode, position, width, height, hRI, hRIF, extra1, extra2, typeBarcode, barcode);
        }
        /// <summary>
        /// adjustmentAmount is a decimal passed on as given. No rounding, scaling or sign check
        /// happens here, so a negative amount reaches the control unchanged.
        /// </summary>
        public virtual short opRepartoValPlus(short operatorCode, decimal adjustmentAmount)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opRepartoValPlus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opRepartoValPlus(operatorCode, adjustmentAmount);
        }
        /// <summary>
        /// Same operatorCode and decimal signature as opRepartoValPlus, differing only in the ocx
        /// member invoked.
        /// </summary>
        public virtual short opSubTotValPlus(short operatorCode, decimal adjustmentAmount)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opSubTotValPlus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opSubTotValPlus(operatorCode, adjustmentAmount);
        }
        /// <summary>
        /// The quantity is a float with about seven significant digits. A quantity of 0.1, for
        /// example, is held as a value slightly above 0.1, while price, being decimal, is exact.
        /// description32 is passed with no trimming or length check, and textAlignment is an
        /// MelreRa.enumEPS_ALIGNLIGHT value forwarded unchecked.
        /// </summary>
        public virtual short opRepartoLight(short operatorCode, float quantity, string description32, decimal price, short departmentCode, MelreRa.enumEPS_ALIGNLIGHT textAlignment)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opRepartoLight", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opRepartoLight(operatorCode, quantity, description32, price, departmentCode, textAlignment);
        }
        /// <summary>
        /// Forwards operatorCode only and returns the control's reply without interpreting it.
        /// </summary>
        public virtual short opReadStato(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadStato", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadStato(operatorCode);
        }
        /// <summary>
        /// Same single-operatorCode shape as opReadStato; only the ocx member differs.
        /// </summary>
        public virtual short opReadDGFEState(short operatorCode)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadDGFEState", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadDGFEState(operatorCode);
        }
        /// <summary>
        /// codPLUExt and ean13 pass through in that order. GetPLUPriceExt, which follows, has the
        /// same signature, so the method name alone chooses between them.
        /// </summary>
        public virtual short GetPLUExt(short codPLUExt, string ean13)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("GetPLUExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.GetPLUExt(codPLUExt, ean13);
        }
        /// <summary>
        /// Identical arguments to GetPLUExt. As there, ean13 is not checked here.
        /// </summary>
        public virtual short GetPLUPriceExt(short codPLUExt, string ean13)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("GetPLUPriceExt", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.GetPLUPriceExt(codPLUExt, ean13);
        }
        /// <summary>
        /// nPluKey is forwarded alone, without an operator code, limited only by the short range.
        /// </summary>
        public virtual short opReadDirectPLUKey(short nPluKey)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadDirectPLUKey", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadDirectPLUKey(nPluKey);
        }
        /// <summary>
        /// pS2Key is forwarded as received, with no range or mapping applied.
        /// </summary>
        public virtual short opReadPS2Key(short pS2Key)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("opReadPS2Key", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.opReadPS2Key(pS2Key);
        }
        /// <summary>
        /// Each of the four configuration readings from here down takes one short selector and
        /// returns the control's reply. None of them validates its selector.
        /// </summary>
        public virtual short readLanConfiguration(short lanParameter)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("readLanConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.readLanConfiguration(lanParameter);
        }
        /// <summary>
        /// emailParameter is passed straight to the control, with the same single-selector shape as
        /// readLanConfiguration.
        /// </summary>
        public virtual short readEmailConfiguration(short emailParameter)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("readEmailConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.readEmailConfiguration(emailParameter);
        }
        /// <summary>
        /// scoSicuroParameter is forwarded without a check; the control alone decides whether the
        /// value is acceptable.
        /// </summary>
        public virtual short readScontrinoSicuroConfiguration(short scoSicuroParameter)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("readScontrinoSicuroConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.readScontrinoSicuroConfiguration(scoSicuroParameter);
        }
        /// <summary>
        /// Last of the configuration readings. receiptImageParameter goes through unchanged and the
        /// short reply is returned as is.
        /// </summary>
        public virtual short readReceiptImageConfiguration(short receiptImageParameter)
        {
            if (ocx == null)
            {
                throw new AxHost.InvalidActiveXStateException("readReceiptImageConfiguration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }

            return ocx.readReceiptImageConfiguration(receiptImageParameter);
        }
    }
}
