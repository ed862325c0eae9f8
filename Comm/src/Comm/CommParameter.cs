/*
 * Holds the serial settings that ComCtrlBase.Open turns into a Win32 mode string: COM1, 9600 baud,
 * even parity, 7 data bits and 2 stop bits by default. Every value has a public getter and setter,
 * so LoadParam and SaveParam can round-trip it through XmlSerializer.
 */
namespace Comm
{
	/// <summary>
	/// パラメータ設定クラス
	/// </summary>
	public class CommParameter
	{
		private int m_nPortNo = 1;
		private int m_nBaud = 9600;
		/// <summary>
		/// Holds one of the ComCtrlBase.ParityType values; Open maps 1 to 'e', 2 to 'o' and
		/// anything else to 'n'.
		/// </summary>
		private int m_ParityType = ComCtrlBase.ParityType.ParityEven;
		private int m_nCheckBit = 7;
		private int m_nStopBit = 2;
		private int m_ReadRetryCount = 1;

		public CommParameter(){}

		/// <summary>
		/// ポート番号(1~99)
		/// 例：COM1　＝　１
		/// </summary>
		public int PortNo
		{
			get{ return m_nPortNo;}
			set{ m_nPortNo = value;}
		}

		/// <summary>
		/// ボーレート9600 4800 
		/// </summary>
		public int Baud
		{
			get{ return m_nBaud;}
			set{ m_nBaud = value;}
		}

		/// <summary>
		/// パリティ(n/0/e/1)n(none)/o(odd)OR1/e(even)OR2
		/// </summary>
		public int ParityType
		{
			get{ return m_ParityType;}
			set{ m_ParityType = value;}
		}

		/// <summary>
		/// データのビット長8/7/6
		/// </summary>
		public int CheckBit
		{
			get{ return m_nCheckBit;}
			set{ m_nCheckBit = value;}
		}

		/// <summary>
		/// ストップビットビットの長さ1/2
		/// </summary>
		public int StopBit
		{
			get{ return m_nStopBit;}
			set{ m_nStopBit = value;}
		}

		/// <summary>
		/// 通信エラーリトライ回数
		/// </summary>
		public int ReadRetryCount
		{
			get{ return m_ReadRetryCount;}
			set{ m_ReadRetryCount = value;}
		}
	}

}
