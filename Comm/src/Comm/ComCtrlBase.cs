/*
 * Drives a Win32 serial port through P/Invoke and supplies static helpers for building and
 * checking byte frames. Open turns the settings in Param into a device handle, then sets the line
 * format (DCB) and the I/O timeouts on it. WriteBytes, ReadByte, ReadBytesWidthTerm and
 * ClearBuffer all use that shared handle, and Close releases it. Param should be set or loaded
 * (LoadParam) before Open, and Close or Dispose should follow the last I/O call. Reads poll the
 * driver's input queue in a loop until data arrives or IntervalTimeout expires.
 */
using System;
using System.IO;
using System.Diagnostics;
using Microsoft.Win32;
using System.Runtime.InteropServices;
using System.Xml.Serialization;

namespace Comm
{
	/// <summary>
	/// コントロールの説明です。
	/// </summary>
	public class ComCtrlBase:IDisposable
	{
		#region Struct 
		/// <summary>
		/// Only the CreateFile overload that takes a ref to this struct uses it; Open passes
		/// IntPtr.Zero for security attributes instead.
		/// </summary>
		public struct SECURITY_ATTRIBUTES
		{
			public int nLength;
			public int lpSecurityDescriptor;
			public int bInheritHandle;
		}
		public struct MSG
		{
			public IntPtr hwnd;
			public int  message;
			public int wParam;
			public int lParam;
			public int time;
			public POINT pt;
		}
		public struct POINT
		{
			public int x;
			public int y;
		}
		public struct OVERLAPPED
		{
			public int Internal;
			public int InternalHigh;
			public int offset;
			public int OffsetHigh;
			public IntPtr hEvent;
		}
		/// <summary>
		/// Field order and sizes follow the Win32 DCB layout. BuildCommDCB fills it from a mode
		/// string and SetCommState applies it. fBitFields packs the DCB flag bits into a single
		/// int.
		/// </summary>
		public struct DCB
		{
			public int DCBlength;  
			public int BaudRate;   
			public int fBitFields; 
			public short wReserved; 
			public short XonLim; 
			public short XoffLim; 
			public byte ByteSize; 
			public byte Parity; 
			public byte StopBits; 
			public byte XonChar; 
			public byte XoffChar; 
			public byte ErrorChar; 
			public byte EofChar; 
			public byte EvtChar; 
			public short wReserved1;
		}
		public struct COMMTIMEOUTS
		{
			public int ReadIntervalTimeout;
			public int ReadTotalTimeoutMultiplier;
			public int ReadTotalTimeoutConstant;
			public int WriteTotalTimeoutMultiplier;
			public int WriteTotalTimeoutConstant;
		}
		/// <summary>
		/// cbInQue is the number of received bytes waiting in the driver; the read loops poll it
		/// before calling ReadFile.
		/// </summary>
		public struct COMSTAT
		{
			public int fBitFields;
			public int cbInQue;
			public int cbOutQue;
		}
		#endregion
		public const int WM_PAINT = 0x000F;
		public const int PM_NOREMOVE = 0x000;
		public const int PM_NOYIELD = 0x0002;
		public const int PM_REMOVE = 0x0001;
		public const int WM_MOUSEFIRST = 0x0200;
		public const int WM_MOUSELAST = 0x0209;
		public const int WM_MOUSEMOVE = 0x0200;
		public const int WM_KEYFIRST = 0x0100;
		public const int WM_KEYLAST = 0x0108;
		public const int WM_KEYUP = 0x101;
		public const int FILE_ATTRIBUTE_ARCHIVE = 0x00000020; 
		public const int FILE_ATTRIBUTE_COMPRESSED = 0x00000800; 
		public const int FILE_ATTRIBUTE_DIRECTORY = 0x00000010; 
		public const int FILE_ATTRIBUTE_HIDDEN = 0x00000002; 
		public const int FILE_ATTRIBUTE_NORMAL = 0x00000080; 
		public const int FILE_ATTRIBUTE_READONLY = 0x00000001; 
		public const int FILE_ATTRIBUTE_SYSTEM = 0x00000004; 
		public const int FILE_ATTRIBUTE_TEMPORARY = 0X00000100;
		public const int FILE_FLAG_OVERLAPPED = 0x40000000;
		public const int OPEN_ALWAYS = 4;				// open new or existing, succeeds always 
		public const int OPEN_EXISTING = 3;			// existing file only 
		public const int GENERIC_ALL = 0x10000000;	// dwDesiredAccess: Specifies how to access the file.
		public const int GENERIC_EXECUTE = 0x20000000;	
		public const int GENERIC_READ = unchecked((int)0x80000000);		
		public const int GENERIC_WRITE = 0x40000000;		
		/// <summary>
		/// ASCII control codes STX (2), ETX (3) and CR (13), used as frame start and end markers by
		/// the frame classes.
		/// </summary>
		public  readonly static int STX = 2;
		public  readonly static int ETX = 3;
		public  readonly static int CR = 13;
	
		#region Windows API Function
		/// <summary>
		/// The handle comes back as an int; Open casts it to IntPtr and treats -1 as failure.
		/// </summary>
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public static extern int CreateFile (
			string  lpFileName,
			int  dwDesiredAccess,
			int  dwShareMode,
			IntPtr lpSecurityAttributes,
			int  dwCreationDisposition,
			int  dwFlagsAndAttributes,
			IntPtr hTemplateFile
			);

		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int CreateFile (
			string  lpFileName,
			int  dwDesiredAccess,
			int  dwShareMode,
			ref SECURITY_ATTRIBUTES   lpSecurityAttributes,
			int  dwCreationDisposition,
			int  dwFlagsAndAttributes,
			IntPtr hTemplateFile
			);

		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int WriteFile (
			IntPtr hFile, 
			IntPtr lpBuffer,
			int    nNumberOfBytesToWrite, 
			ref int   lpNumberOfBytesWritten, 
			ref OVERLAPPED lpOverlapped
			);

		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int ReadFile (
			IntPtr hFile,
			IntPtr lpBuffer,
			int    nNumberOfBytesToRead, 
			ref int   lpNumberOfBytesRead,
			ref OVERLAPPED lpOverlapped
			); 

		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public static extern int CloseHandle(
			IntPtr hObject
			);
		[DllImport("kernel32")]
		public static extern int BuildCommDCB(
			string lpDef,
			ref DCB lpDCB
			); 
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int SetCommState(
			IntPtr hCommDev,
			ref DCB lpDCB
			); 
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int GetCommTimeouts(
			IntPtr hFile,
			ref COMMTIMEOUTS lpCommTimeouts
			); 
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int SetCommTimeouts(
			IntPtr hFile,
			ref COMMTIMEOUTS lpCommTimeouts
			); 
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int SetCommMask(
			IntPtr  hFile,
			int   dwEvtMask
			);
		[DllImport("kernel32", CharSet=CharSet.Ansi)]
		public unsafe static extern int GetCommMask(
			IntPtr  hFile,
			ref int lpEvtMask
			);
		/// <summary>
		/// Besides filling COMSTAT, this resets the port's error state, which lets reads continue
		/// after a line error.
		/// </summary>
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public unsafe static extern int ClearCommError(
			IntPtr  hFile,
			ref int   lpErrors,
			ref COMSTAT lpStat
			); 
		[DllImport("kernel32", CharSet=CharSet.Ansi)] 
		public static extern int GetLastError();
		
		[DllImport("user32", CharSet=CharSet.Auto)]
		public static extern int PeekMessage(
			ref MSG lpMsg,     
			IntPtr hwnd,    
			int wMsgFilterMin,   
			int wMsgFilterMax,   
			int wRemoveMsg 
			); 
		[DllImport("user32", CharSet=CharSet.Auto)]
		public static extern int TranslateMessage(ref MSG lpMsg);
		[DllImport("user32", CharSet=CharSet.Auto)]
		public static extern int DispatchMessage(ref MSG lpMsg);
		#endregion

		/// <summary>
		/// Kept between calls so BuildCommDCB and SetCommState in Open work on the same structure.
		/// </summary>
		private DCB m_Dcb = new DCB();

		/// <summary>
		/// Deadline in milliseconds for a whole read call, measured from its start rather than per
		/// byte.
		/// </summary>
		private int m_IntervalTimeout =1000;
		protected CommParameter com_param = new CommParameter();
		/// <summary>
		/// A relative name, so StreamReader and StreamWriter resolve it against the process's
		/// current directory.
		/// </summary>
		private string sParamFileName = "commConfig.xml";

		/// <summary>
		/// IntPtr.Zero means closed. Open refuses to run while it is non-zero, and Close sets it
		/// back to zero.
		/// </summary>
		private IntPtr		m_hCom = System.IntPtr.Zero;	// Comm device handle 
		public ComCtrlBase(){}
		#region Windows Message Process
		//--------------------------------------------------------------
		// 関数名:DoDrawEvent()
		public static void DoDrawEvent(){
		}
		#endregion

		/// <summary>
		/// 本システムで使用可能なCOMポートを列挙する
		/// </summary>
		/// <returns>使用可能なCOMポートの番号の配列</returns>
		public static int[] EnumComPort(){
			// Each value under this key holds a port name such as "COM3". If the key is missing,
			// an empty array is returned.
			RegistryKey key=Registry.LocalMachine.OpenSubKey("HARDWARE\\DEVICEMAP\\SERIALCOMM");
			if(key == null) return new int[0];
			string[] names = key.GetValueNames();
			System.Collections.ArrayList ports = new System.Collections.ArrayList();
			string port = null;
			foreach ( string name in names ){
				port = key.GetValue(name) as string;
				// "COM3" has its first three characters dropped, giving 3. A value whose tail is
				// not numeric makes int.Parse throw.
				ports.Add(int.Parse(port.Substring(3, port.Length - 3)));
			}
			key.Close();
			ports.Sort();
			int[] ret = new int[ports.Count];
			for(int i = 0;i<ports.Count;i++){
				ret[i] = (int)ports[i];
			}
			return ret;
		}

		/// <summary>
		/// byte配列を結合して返す
		/// </summary>
		/// <param name="bytes">データ配列</param>
		/// <returns>結合結果の配列</returns>
		public static byte[] PackBytes(params byte[][] bytes){
			// The first pass sums the lengths so the result is allocated once; the second copies
			// each part in argument order, e.g. {1,2} and {3} give {1,2,3}.
			int len = 0;
			foreach(byte[] buf in bytes){
				len += buf.Length;
			}
			byte[] ret = new byte[len];
			int start = 0;
			foreach(byte[] buf in bytes ){
				Array.Copy(buf,0,ret,start,buf.Length);
				start += buf.Length;
			} 
			return ret;
		}
		/// <summary>
		/// BCCチェックコードを計算
		/// </summary>
		/// <param name="bBuf">対象配列</param>
		/// <param name="nCheckStartIndex">演算開始インデックス</param>
		/// <param name="nCheckLen">演算対象長さ</param>
		/// <returns>算出コード</returns>
		public static byte CalcBCC(byte[] bBuf,int nCheckStartIndex,int nCheckLen){
			// XORs nCheckLen bytes starting at nCheckStartIndex. A zero length returns 0, and 0x30
			// followed by 0x31 gives 0x01.
			int Data=0;
			for(int i=0;i<nCheckLen;i++){
				Data=Data^bBuf[nCheckStartIndex+i];
			}
			return (byte)Data;
		}
		/// <summary>
		/// CheckSumチェックコードを計算
		/// </summary>
		/// <param name="bBuf">対象配列</param>
		/// <param name="nCheckStartIndex">演算開始インデックス</param>
		/// <param name="nCheckLen">演算対象長さ</param>
		/// <returns>算出コード</returns>
		public static byte CalcCheckSum(byte[] bBuf,int nCheckStartIndex,int nCheckLen){
			int Data=0;
			// Each step consumes two ASCII hex characters as one byte value, so nCheckLen counts
			// characters, not bytes.
			for(int i=0; i<nCheckLen; i+=2){
				Data += AscHexToInt(bBuf,nCheckStartIndex+i,2);
			}
			// Takes the low byte of the sum and inverts it. For "1A2B", 0x1A + 0x2B = 0x45, and
			// 0x45 ^ 0xFF = 0xBA.
			return((byte)((Data ^ 0xFF )& 0xFF ));
		}
		/// <summary>
		/// char配列に格納されているアスキー文字列をintに変換して返す
		/// </summary>
		/// <param name="bBuf">対象配列</param>
		/// <param name="nCheckStartIndex">変換開始インデックス</param>
		/// <param name="nLimitLen">変換長さ</param>
		/// <returns>変換結果</returns>
		public static int AscHexToInt(byte[] bBuf,int nCheckStartIndex,int nLimitLen){
			string sData;
			System.Text.StringBuilder sb = new System.Text.StringBuilder(nLimitLen);
			for( int i = 0; i < nLimitLen; i++ ) {
				sb.Append((char)bBuf[nCheckStartIndex+i]);
			}
			sData = sb.ToString();
			
			// The bytes are read as characters and parsed as hex, so "1A" gives 26; a non-hex
			// character throws FormatException.
			return int.Parse(sData,System.Globalization.NumberStyles.HexNumber);
		}
		#region IO_Port access
		/// <summary>
		/// 受信タイムアウト(ms)
		/// </summary>
		public int IntervalTimeout
		{
			get{ return m_IntervalTimeout;}
			set{ m_IntervalTimeout = value;}
		}

		public CommParameter Param
		{
			get{ return com_param;}
			set{ com_param = value;}
		}

		public string ParamFileName
		{
			get{ return sParamFileName;}
			set{ sParamFileName = value;}
		}

		/// <summary>
		/// パラメータ情報をファイルから読み込む
		/// </summary>
		public virtual int LoadParam(){
			return LoadParam(ParamFileName);
		}
		public virtual int LoadParam(string sFileName){
			// Uses the runtime type of Param, so a subclass that installed a derived parameter
			// object reads its extra fields too.
			XmlSerializer s = new XmlSerializer(this.Param.GetType());

			TextReader r = null;
			try{
				r = new StreamReader(sFileName);
				this.Param = s.Deserialize(r) as CommParameter;
			}catch(InvalidOperationException){
				if(r!=null)r.Close();
				s = new XmlSerializer(typeof(CommParameter));
				r = new StreamReader(sFileName);
				this.Param = s.Deserialize(r) as CommParameter;
			}catch(FileNotFoundException){
				return -1;
			}finally{
				if(r!=null)r.Close();
			}
			return 0;
		}

		/// <summary>
		/// パラメータ情報をファイル保存する
		/// </summary>
		public virtual int SaveParam(){
			return SaveParam(ParamFileName);
		}
		public virtual int SaveParam(string sFileName){
			// Writes the runtime type of Param and overwrites any existing file. Exceptions from
			// the writer propagate, so 0 is the only value returned.
			XmlSerializer s = new XmlSerializer(this.Param.GetType());
			
			TextWriter w = new StreamWriter(sFileName);
			s.Serialize(w,this.Param);
			w.Close();

			return 0;
		}

		/// <summary>
		/// com portをopenする
		/// </summary>
		/// <returns>0以下を返した場合は失敗</returns>
		public virtual int Open(){

			// A second Open on an already open port fails with -1 instead of leaking the first
			// handle.
			if ( m_hCom != System.IntPtr.Zero ) return -1;
			// PortNo 12 gives \\.\COM12. The \\.\ device prefix lets Win32 open ports numbered
			// above 9.
			string sPortName = "\\\\.\\COM" + this.Param.PortNo;

			m_hCom = (IntPtr)CreateFile(
				sPortName,  
				GENERIC_READ | GENERIC_WRITE ,       
				0,             
				IntPtr.Zero ,                        
				OPEN_EXISTING,       
				FILE_ATTRIBUTE_NORMAL ,
				IntPtr.Zero
				);
			// -1 is INVALID_HANDLE_VALUE. The handle is reset to zero so a later Open can retry. A
			// share mode of 0 means a port already held by another process fails here.
			if(m_hCom == new System.IntPtr(-1)){
				m_hCom = IntPtr.Zero;
				return -1; 
			}
			// ParityOdd maps to 'o' and ParityEven to 'e'; ParityNone or any other value stays
			// 'n'.
			char parity = 'n';
			if(this.com_param.ParityType ==  ComCtrlBase.ParityType.ParityOdd){
				parity = 'o';
			}
			if(this.com_param.ParityType == ComCtrlBase.ParityType.ParityEven) {
				parity = 'e';
			}
			string sSetCommAttribute;
			// With the CommParameter defaults this gives "baud=9600 parity=e data=7 stop=2".
			sSetCommAttribute =string.Format("baud={0} parity={1} data={2} stop={3}"
				,com_param.Baud,parity,com_param.CheckBit,com_param.StopBit);
Console.WriteLine("com open =  " + sSetCommAttribute);

			BuildCommDCB (sSetCommAttribute, ref m_Dcb);

			// Closes the handle on failure so the object returns to the closed state before
			// reporting -1.
			if ( SetCommState (m_hCom, ref m_Dcb) == 0){
				this.Close();
				return -1; 
			}

			///	Read (GetCommTimeouts), modify, and reset ( SetCommTimeouts ) I/O time-out values
			int SendTOut =50;

			COMMTIMEOUTS CommTimeouts = new COMMTIMEOUTS();
			// Starts from the driver's current timeouts and overrides all five. With a multiplier
			// of 50, writing 10 bytes may take up to 500 ms, and a one-byte ReadFile waits up to
			// 50 ms.
			if(GetCommTimeouts(m_hCom, ref CommTimeouts)==1){
                CommTimeouts.WriteTotalTimeoutConstant = 0;   // WriteFile共通の定数 
                CommTimeouts.WriteTotalTimeoutMultiplier = SendTOut;     // WriteFileの定数加算 
                // Adds a 1 ms limit between received characters.
                CommTimeouts.ReadIntervalTimeout = 1;
                CommTimeouts.ReadTotalTimeoutConstant = 0;
                CommTimeouts.ReadTotalTimeoutMultiplier = SendTOut;
            }else{
				// ボードが使用可能なPC通信ソフトを終了させてください
				this.Close();
				return -1;
			}
			// ペアーである2つの機器を同一PCにセットしている場合 このタイムアウト値が影響を及ぼして
			// うまく通信できないときがあるので注意すること
			if(SetCommTimeouts(m_hCom, ref CommTimeouts) == 0){
				this.Close();
				return -1; 
			}

			return 0;

		}



		/// <summary>
		/// 指定パートに指定バイト数分のbyte配列を転送する
		/// </summary>
		/// <param name="bBuf">送信対象の配列</param>
		/// <returns>0以下の値は失敗</returns>
		public virtual int WriteBytes(byte[] bBuf){
			// Sends the whole array; the overloads narrow this down to a count, then to a start
			// index and count.
			return WriteBytes(bBuf,bBuf.Length);
		}

		//送信バイト数を制限
		public virtual int WriteBytes(byte[] bBuf,int nLen){
			return WriteBytes(bBuf,0,nLen);
		}

		public virtual unsafe int WriteBytes(byte[] bBuf,int nIndex,int nLen){ 
			int nResult = -1;

			int actualWritten =0;
			OVERLAPPED overlapped=new OVERLAPPED();

			// With nLen of 0 nothing is sent and -1 is returned, which also avoids indexing into
			// an empty array.
			if ( nLen > 0 ) {
				fixed(byte* src = &bBuf[nIndex]){
					WriteFile(m_hCom, new System.IntPtr((void*)src), nLen, ref actualWritten, ref overlapped);
				}
				// Success means the driver reported every requested byte written; a partial write
				// returns -1.
				if ( nLen == actualWritten ) {
					nResult = 0;
				} 
			} 
			return nResult;
		}
		public void ClearBuffer(){
			COMSTAT cs=new COMSTAT();
			int dwErrors=0;

			// Empties the input queue by reading and discarding one byte at a time until
			// ClearCommError reports cbInQue as 0.
			while ( true ) {
				ClearCommError (m_hCom, ref dwErrors, ref cs);
				if(cs.cbInQue==0){
					break;
				}
				byte ret =0;
				ReadByte(ref ret);
				DoDrawEvent();
			}
		}
		/// <summary>
		/// ポートから１Byte読み込んでb変数に代入する
		/// </summary>
		/// <param name="b">結果をセットするbyteオブジェクト</param>
		/// <returns>0以下は失敗</returns>
		public unsafe virtual int ReadByte(ref byte b){
			COMSTAT cs=new COMSTAT();
			int dwErrors=0;
			int nResult = -1;  

			// The outer loop makes a single pass, so a timeout returns -2 without retrying. b
			// changes only on success (0).
			for( int nTimeOut = 0;nTimeOut < 1; nTimeOut ++ ) {
				DateTime dtStart = DateTime.Now;
				nResult = -1;
				byte[] bBuffer = null;
				while( true ) {
					// Checked on every iteration, so an idle port returns -2 after about
					// IntervalTimeout ms of polling.
					if((DateTime.Now - dtStart).TotalMilliseconds > IntervalTimeout){
						nResult = -2;
						break;
					}

					// ReadFile is called only when at least one byte is already queued, so it does
					// not block waiting for data.
					ClearCommError (m_hCom, ref dwErrors, ref cs);
					if(cs.cbInQue==0){
						DoDrawEvent();
						continue;
					}
					OVERLAPPED overlapped=new OVERLAPPED();

					int nStatus = 0,actualRead = 0;
					bBuffer=new byte[1];
					fixed(byte* bufOut = &bBuffer[0]){
						nStatus = ReadFile (m_hCom, new System.IntPtr((void*)bufOut), 1, ref actualRead, ref overlapped);
					}
					if ( nStatus == 1) {
						nResult = 0;
						break ;
					}else{
						// 通信エラー時は再トライ
						continue;
					}
				}
				if ( nResult < 0 ) {
					continue ;
				} else {
					// Copies the byte out only after a successful ReadFile, when bBuffer is known
					// to be allocated.
					b = bBuffer[0];
					nResult = 0 ;
				}
				break ;


			} 
			return nResult;
		}

		/// <summary>
		/// 指定のTermコードが来るまで受信する
		/// </summary>
		/// <param name="bBuf">結果をセットするbyteObject</param>
		/// <param name="cTerm">終端コード</param>
		/// <returns>0以下は失敗</returns>
		public unsafe virtual int ReadBytesWidthTerm(byte[] bBuf,byte cTerm){
			// Stores each byte, including the terminator, into bBuf from index 0 and returns how
			// many were stored. For STX '0' '1' ETX with cTerm = ETX it returns 4 and sets bBuf[4]
			// to 0.
			int nResult=-1;
			int nPos = 0;
			try{
				COMSTAT cs=new COMSTAT();
				int dwErrors=0;

				for( int nTimeOut = 0;nTimeOut < 1; nTimeOut ++ ) {
					DateTime dtStart = DateTime.Now;
					nResult = -1;
					while(true){
						if((DateTime.Now - dtStart).TotalMilliseconds > IntervalTimeout){
							nResult = -2;
							break;
						}

						ClearCommError (m_hCom, ref dwErrors, ref cs);
						if(cs.cbInQue==0){
							DoDrawEvent();
							continue;
						}
						OVERLAPPED overlapped=new OVERLAPPED();

						int nStatus=0,actualRead=0;
						byte[] bBuffer = new byte[1];
						fixed(byte* bufOut = &bBuffer[0]){
							nStatus = ReadFile (m_hCom, new System.IntPtr((void*)bufOut), 1, ref actualRead, ref overlapped);
						}
						if(nStatus==1){
							// The terminator is stored before the comparison, so it is counted in
							// the returned length.
							bBuf[nPos++] = bBuffer[0];
							if(bBuffer[0] == cTerm){
								nResult = 0;
								break;
							}
						}else{
							// 通信エラー時は再トライ
							continue;
						}
					}
					if ( nResult < 0 ) {
						continue ;
					} else {
						// The byte count replaces 0 as the success value, so a successful call
						// always returns at least 1.
						nResult = nPos ;
					}
					break ;
				}
				// Also runs after a timeout, leaving the bytes received so far followed by a 0.
				// bBuf therefore needs at least one spare byte past the frame.
				bBuf[nPos]=0;
			}catch(System.Exception){
				nResult = -1;
			}
			return nResult;
		}
		/// <summary>
		/// portをcloseする
		/// </summary>
		/// <returns>0以下は失敗</returns>

		public virtual int Close(){
			// Closing an already closed port does nothing and returns 0.
			if(m_hCom!=System.IntPtr.Zero){
				// If CloseHandle fails, the handle is kept and -1 is returned.
				if(CloseHandle(m_hCom)==0)return -1; 
Console.WriteLine("com close ");
				m_hCom=System.IntPtr.Zero;
			}
			return 0;		
		}

		/// <summary>
		/// dispose処理
		/// </summary>
		public void Dispose(){
			// Ignores Close's result, so a failed close is not reported through Dispose.
			this.Close();
		}

		#endregion

		/// <summary>
		/// Static fields rather than constants; Open compares CommParameter.ParityType against
		/// these values.
		/// </summary>
		public class ParityType
		{
			public static int ParityNone = 0;
			public static int ParityEven = 1;
			public static int ParityOdd = 2;
		}
	}
}
