namespace Navigator.Updater.Contracts
{
    public interface IUpdateReporter
    {
        void OnUpdateDownloaded();

        void OnUpdateInstalled();
    }
}
