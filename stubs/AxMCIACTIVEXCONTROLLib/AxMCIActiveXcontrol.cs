// Stand-in for the Windows Forms wrapper of the MCI ActiveX control. On Windows the wrapper is an
// AxHost around a native control that plays through Windows MCI; here there is no COM, Mono's
// AxHost hosts no ActiveX and there is no sound device. This control plays nothing: it keeps how
// many times it is set to play and prints one line a call, so a run shows when the music would
// start and stop.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using MCIACTIVEXCONTROLLib;
namespace AxMCIACTIVEXCONTROLLib
{
	public class AxMCIActiveXcontrol : Control, ISupportInitialize, _DMCIActiveXcontrol
	{
		/// <summary>
		/// How many times the media is set to play; 0 once stopped.
		/// </summary>
		public int TimesToPlay { get; private set; }

		public AxHost.State OcxState { get; set; }

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		public void Play()
		{
			this.PlayTimes(1);
		}

		public void PlayTimes(int times)
		{
			this.TimesToPlay = times;
			Console.WriteLine("MCI: play " + times);
		}

		public void Stop()
		{
			this.TimesToPlay = 0;
			Console.WriteLine("MCI: stop");
		}

		public void AboutBox()
		{
			MessageBox.Show("MCI ActiveX control: stand-in that plays no sound", "About");
		}
	}
}
