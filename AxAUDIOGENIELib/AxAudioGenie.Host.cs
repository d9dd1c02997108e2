namespace AxAUDIOGENIELib
{
    using System.Windows.Forms;

    public partial class AxAudioGenie : AxHost
    {
        /// <summary>
        /// The control's interface, set by AttachInterfaces; null while there is no control.
        /// </summary>
        private AUDIOGENIELib._DAudioGenie ocx;

        private AxAudioGenieEventMulticaster eventMulticaster;

        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// The control's class id is in none of these files: the program that has the control
        /// registered passes it in, and AxHost creates the control from it.
        /// </summary>
        public AxAudioGenie(string clsid) : base(clsid)
        {
        }
    }
}
