/*
 * Contract for one subtitle format: load from a file path, save with a chosen text encoding, and
 * expose its cues through Times along with a frame rate.
 */
using System.Collections.Generic;
using System.Text;


namespace PELBEDOR.SubtitlesMaker.FormatsBase
{
    public interface ISubtitleFormat
    {
        PELBEDORSubtitle Times { get; set; }
        void Save(string FilePath , Encoding WriteEncoding);
        void Load(string FilePath);
        bool IsItMe { get; }
        double FrameRate { get; set; }
        double[] FrameRates { get; }
        List<SubtitleData> DataVerablas { get; }
    }
}
