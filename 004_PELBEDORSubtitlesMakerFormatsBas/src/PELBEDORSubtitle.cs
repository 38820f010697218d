/*
 * Holds subtitle start times, end times, durations and texts as four separate string lists, each
 * starting empty; nothing here keeps their lengths in step.
 */
using System.Collections.Generic;

namespace PELBEDOR.SubtitlesMaker.FormatsBase
{
   public class PELBEDORSubtitle
    {
       private List<string> _StartTimes = new List<string>();
       /// <summary>
       /// The setter swaps the whole list reference without checks, so assigning null makes the
       /// getter return null.
       /// </summary>
       public List<string> StartTimes {
           get { return _StartTimes; }
           set { _StartTimes = value; }
       }
       private List<string> _EndTimes = new List<string>();
       public List<string> EndTimes
       {
           get { return _EndTimes; }
           set { _EndTimes = value; }
       }
       private List<string> _Durations = new List<string>();
       public List<string> Durations
       {
           get { return _Durations; }
           set { _Durations = value; }
       }
       private List<string> _Texts = new List<string>();
       public List<string> Texts
       {
           get { return _Texts; }
           set { _Texts = value; }
       }
    }
}
