/*
 * Declares the calls the player accepts. Settings are Get/Set method pairs rather than properties,
 * alongside the playback commands Open, Close, Play, Pause and Stop, and read-only queries on the
 * open media.
 */
namespace APlayerLib
{
    /// <summary>
    /// The player's own interface, with the calls that AxPlayer forwards to the hosted control.
    /// </summary>
    public interface IPlayer
    {
        /// <summary>
        /// GetVersion, GetDefaultLogo and the duration, bit-rate and video-size queries have no Set
        /// partner. Every value that can be set is read back only through its matching Get method.
        /// </summary>
        string GetVersion();
        int GetPlayerId();
        void SetPlayerId(int nPlayerId);
        bool GetLogoVisible();
        void SetLogoVisible(bool bVisible);
        int GetDefaultLogo();
        void SetCustomLogo(int hBitmap);
        int GetBrightness();
        void SetBrightness(int nBrightness);
        int GetContrast();
        void SetContrast(int nContrast);
        int GetSaturation();
        void SetSaturation(int nSaturation);
        int GetVolume();
        void SetVolume(int nVolume);
        int GetAudioBalance();
        void SetAudioBalance(int nBalance);
        bool GetLoudEnable();
        void SetLoudEnable(bool bEnable);
        int GetPlaySpeed();
        void SetPlaySpeed(int dSpeed);
        int GetPreBufferTime();
        void SetPreBufferTime(int nTime);
        void Open(string strUrl);
        void Close();
        void Play();
        void Pause();
        void Stop();
        int GetDuration();
        int GetPosition();
        void SetPosition(int nPosition);
        int GetBitRate();
        int GetVideoWidth();
        int GetVideoHeight();
        void SnapshotBitmap(string strFileName);
    }
}
