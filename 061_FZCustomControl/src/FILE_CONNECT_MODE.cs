/*
 * Enumerates two connection modes for files: LOCAL and FTP.
 */
using System.Windows.Forms;
using System.Net.Sockets;

using System.Timers;



namespace FZ_CustomControl
{
    public enum FILE_CONNECT_MODE
    {
        LOCAL,
        FTP
    }
}
