// Stand-in for the USB HID ActiveX control (CLSID a63339e5-3543-412e-88cf-ddfc35b36dc9) and,
// behind it, for the control box, which this machine lacks. The box is a folder named by the
// environment variable RENDATO_DEVICE: plugged in while the folder exists. A report written to
// it is logged as one line of hex in received.log and answered with the report in the file whose
// name is the longest hex prefix of the request (41, 504C, 454C01 ...). Like the box, the answer
// comes a moment later: it becomes the newest input report when the next report is written.
// identity.txt (Key=Value lines) holds what the device says of itself (Product, VID, PID ...).
namespace VBHIDComm {
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Text.RegularExpressions;
    using System.Threading;

    [Guid("a63339e5-3543-412e-88cf-ddfc35b36dc9")]
    [ClassInterface(ClassInterfaceType.None)]
    public class HIDComm : _HIDComm {

        public const string DeviceVariable = "RENDATO_DEVICE";

        private __HIDComm sink;
        private string folder;
        private byte[] pending;
        private byte[] newest;
        private Dictionary<string, string> identity = new Dictionary<string, string>();

        /// <summary>Takes the event sink, as the control's connection point does.</summary>
        public void Advise(__HIDComm sink) {
            this.sink = sink;
        }

        public int TimeOut { get; set; }

        public bool Connected {
            get { return folder != null && Directory.Exists(folder); }
        }

        public int Connect() {
            string path = Environment.GetEnvironmentVariable(DeviceVariable);
            return ConnectToPath(ref path);
        }

        public int ConnectToPath(ref string path) {
            folder = null;
            pending = null;
            newest = null;
            identity.Clear();
            if (string.IsNullOrEmpty(path) || !Directory.Exists(path)) {
                if (sink != null) sink.ConnectFailure(1);
                return 1;
            }
            folder = path;
            string file = Path.Combine(folder, "identity.txt");
            if (File.Exists(file)) {
                foreach (string line in File.ReadAllLines(file)) {
                    int eq = line.IndexOf('=');
                    if (eq > 0) identity[line.Substring(0, eq).Trim()] = line.Substring(eq + 1).Trim();
                }
            }
            if (sink != null) sink.ConnectSuccess(0);
            return 0;
        }

        public void Disconnect() {
            folder = null;
        }

        public void Uninit() {
            Disconnect();
        }

        /// <summary>
        /// A device whose folder has gone is unplugged: Disconnected is raised once, as the
        /// device notification that it is, after the call at hand.
        /// </summary>
        private bool Present() {
            if (folder == null) return false;
            if (Directory.Exists(folder)) return true;
            folder = null;
            SynchronizationContext context = SynchronizationContext.Current;
            if (context != null) context.Post(state => { if (sink != null) sink.Disconnected(0); }, null);
            else if (sink != null) sink.Disconnected(0);
            return false;
        }

        public void WriteTo(ref Array buffer, ref int size) {
            if (!Present()) {
                if (sink != null) sink.WriteFailure(1, 0);
                return;
            }
            byte[] report = new byte[size];
            Array.Copy(buffer, report, Math.Min(size, buffer.Length));
            string request = Hex(report);
            File.AppendAllText(Path.Combine(folder, "received.log"), request + Environment.NewLine);
            if (pending != null) newest = pending;
            pending = Answer(request);
        }

        public Array ReadFrom(ref int size) {
            byte[] report = new byte[size];
            Present();
            if (newest != null) Array.Copy(newest, report, Math.Min(size, newest.Length));
            return report;
        }

        public bool SetFeature(ref Array buffer, int size) {
            int length = size;
            WriteTo(ref buffer, ref length);
            return Connected;
        }

        public Array GetFeature(int size) {
            return ReadFrom(ref size);
        }

        private byte[] Answer(string request) {
            string best = null;
            foreach (string file in Directory.GetFiles(folder)) {
                string name = Path.GetFileName(file).ToUpperInvariant();
                if (name.Length % 2 == 0 && Regex.IsMatch(name, "^[0-9A-F]+$") && request.StartsWith(name)
                    && (best == null || name.Length > Path.GetFileName(best).Length)) best = file;
            }
            if (best == null) return null;
            string hex = Regex.Replace(File.ReadAllText(best), @"\s", "");
            return Enumerable.Range(0, hex.Length / 2).Select(i => Convert.ToByte(hex.Substring(2 * i, 2), 16)).ToArray();
        }

        private static string Hex(byte[] report) {
            return BitConverter.ToString(report).Replace("-", "");
        }

        private string Id(string key) {
            string value;
            return identity.TryGetValue(key, out value) ? value : "";
        }

        private short Number(string key) {
            short value;
            short.TryParse(Id(key), out value);
            return value;
        }

        public short VID { get { return Number("VID"); } }
        public short PID { get { return Number("PID"); } }
        public short Version { get { return Number("Version"); } }
        public short Usage { get { return Number("Usage"); } }
        public short UsagePage { get { return Number("UsagePage"); } }
        public byte ReportID { get { return (byte)Number("ReportID"); } }
        public string Manufacturer { get { return Id("Manufacturer"); } }
        public string Product { get { return Id("Product"); } }
        public string Serial { get { return Id("Serial"); } }
        public int MatchVID { get { return VID; } }
        public int MatchPID { get { return PID; } }
        public int MatchVersion { get { return Version; } }
        public short MatchMethod { get { return 0; } }
        public string MatchManufacturer { get { return Manufacturer; } }
        public string MatchProduct { get { return Product; } }
        public string MatchSerial { get { return Serial; } }

        public object Browse() {
            return Environment.GetEnvironmentVariable(DeviceVariable);
        }

        public void ShowAbout() {
            System.Windows.Forms.MessageBox.Show("USB HID control stand-in: " + Product);
        }
    }
}
