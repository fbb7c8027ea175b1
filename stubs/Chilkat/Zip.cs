// Stand-in for the Chilkat Zip component (not served by any registry), with only the members
// that BackupRestore calls. The archive work is handed on to DotNetZip.
// The licence stays in force: this stand-in holds no unlock code, UnlockComponent refuses every
// code, and while the component is locked AppendFiles, WriteZipAndClose and OpenZip fail and
// LastErrorText tells why.
using System.IO;

namespace Chilkat
{
    public class Zip
    {
        private const string LockedText = "The component is not unlocked: UnlockComponent refused the unlock code.";
        private bool unlocked;
        private string password;
        private string zipPath;
        private Ionic.Zip.ZipFile archive;

        public bool PasswordProtect { get; set; }
        public string AppendFromDir { get; set; }
        public string LastErrorText { get; private set; } = "";

        public bool UnlockComponent(string unlockCode)
        {
            unlocked = false;
            LastErrorText = "Unlock code refused: " + unlockCode;
            return unlocked;
        }

        public bool NewZip(string path)
        {
            zipPath = path;
            archive = new Ionic.Zip.ZipFile();
            return true;
        }

        public void SetPassword(string value) => password = value;

        public bool AppendFiles(string pattern, bool recurse)
        {
            if (!Unlocked()) return false;
            var files = Directory.GetFiles(AppendFromDir, pattern, recurse ? SearchOption.AllDirectories : SearchOption.TopDirectoryOnly);
            foreach (var file in files)
            {
                var entry = archive.AddFile(file, Path.GetDirectoryName(file.Substring(Path.GetFullPath(AppendFromDir).Length)));
                if (PasswordProtect) entry.Password = password;
            }
            return true;
        }

        public bool WriteZipAndClose()
        {
            if (!Unlocked()) return false;
            archive.Save(zipPath);
            archive.Dispose();
            return true;
        }

        public bool OpenZip(string path)
        {
            if (!Unlocked()) return false;
            try
            {
                archive = Ionic.Zip.ZipFile.Read(path);
                if (PasswordProtect) archive.Password = password;
                foreach (var entry in archive) if (!entry.IsDirectory) using (entry.OpenReader()) { }
                return true;
            }
            catch (System.Exception ex)
            {
                LastErrorText = ex.Message;
                return false;
            }
        }

        public int Unzip(string directory)
        {
            try
            {
                archive.ExtractAll(directory, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently);
                return archive.Count;
            }
            catch (System.Exception ex)
            {
                LastErrorText = ex.Message;
                return -1;
            }
        }

        public void CloseZip() => archive.Dispose();

        private bool Unlocked()
        {
            if (!unlocked) LastErrorText = LockedText;
            return unlocked;
        }
    }
}
