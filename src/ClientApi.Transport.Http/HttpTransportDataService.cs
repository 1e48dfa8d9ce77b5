/*
 * Wraps a remote navigator web service behind the core data-service interface, using synchronous
 * HttpWebRequest POSTs and returning completed tasks. Each public call first re-derives the API
 * key from the server name, then builds the endpoint URL from the connection settings. It then
 * posts a '~'-separated text body that starts with that key and two empty fields, and reads the
 * reply. The request, response, stream, reader and body buffer live in shared fields that every
 * call overwrites, so calls must not overlap on one instance. Failures surface as Visual Basic
 * error 11000.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Threading.Tasks;
using System.Net;
using System.IO;
using Core.Services.DataService;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;
using Navigator.Core.Common;

namespace ClientApi.Transport.Http
{
	public class HttpTransportDataService : Core.Services.DataService.ICoreDataService
	{
		/// <summary>
		/// Server name cached at construction; HttpEncodeApiKey derives the API key from it before
		/// every request.
		/// </summary>
		private string _serverName;

		private ConnectionSettings _connectionsSetting;

		private HttpWebRequest _request;
		private HttpWebResponse _response;
		private Stream _postStream;
		private StreamReader _reader;
		private byte[] _byteData;

		public HttpTransportDataService(ConnectionSettings settings)
		{
			_request = null;
			_response = null;
			_postStream = null;

			_connectionsSetting = settings;
			_serverName = settings.DmsServerName;
		}

		public Task PostFileAsync(string serverFilePath, byte[] data)
		{
			var serverAddress = GetServerAddress("WriteFile");

			HttpEncodeApiKey();

			_request = (HttpWebRequest)WebRequest.Create(serverAddress);
			_request.Method = "POST";
			_request.ContentType = "text/text";

			// The header is encoded as UTF-8, matching the other calls, so non-ASCII characters in
			// the path are kept.
			var dataToSend = _connectionsSetting.ApiKey + "~" + "~" + "~" + serverFilePath + "~";

			_byteData = Encoding.UTF8.GetBytes(dataToSend);
			// The body is the UTF-8 header followed directly by the raw file bytes, so the server
			// sees the path as the last '~' field before the binary content.
			byte[] finalBuffer = new byte[data.Length + _byteData.Length + 1];

			Buffer.BlockCopy(_byteData, 0, finalBuffer, 0, _byteData.Length);
			Buffer.BlockCopy(data, 0, finalBuffer, _byteData.Length, data.Length);
			_request.ContentLength = finalBuffer.Length;
			try
			{
				_postStream = _request.GetRequestStream();
				_postStream.Write(finalBuffer, 0, finalBuffer.Length);
			}
			catch (Exception)
			{
				Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			}
			finally
			{
				_postStream?.Close();
			}
			_request.GetResponse().Close();

			// The upload is confirmed by asking the server for the file's size, and a size of zero
			// or less raises error 11000. This call replaces _request and _response, so the Close
			// below acts on the size query's response.
			if (this.GetFileSizeAsync(serverFilePath).Result <= 0)
			{
				Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			}
			_response.Close();
			this._request = null;
			return Task.CompletedTask;

		}

		public Task<string> CallProgAsync(string progName, string progParams)
		{
			Task<string> ret;

			var serverAddress = GetServerAddress("CallProg");

			HttpEncodeApiKey();

			_request = (HttpWebRequest)WebRequest.Create(serverAddress);
			_request.Method = "POST";
			_request.ContentType = "text/text";

			// progParams is converted from the 254/253/252 marker characters to CR, LF and tab
			// before sending. A literal '~' is sent as BEL, so it cannot be mistaken for a field
			// separator.
			var stringData = _connectionsSetting.ApiKey + "~" + "~" + "~" +
								progName + "~" +
								progParams.Replace(Strings.Chr(254), '\r').Replace(Strings.Chr(253), '\n').Replace(Strings.Chr(252), '\t').Replace("~", "\a");

			_byteData = Encoding.UTF8.GetBytes(stringData);
			_request.ContentLength = _byteData.Length;

			try
			{
				_postStream = _request.GetRequestStream();
				_postStream.Write(_byteData, 0, _byteData.Length);
			}
			catch (Exception ex)
			{
				Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			}
			finally
			{
				_postStream?.Close();
			}

			try
			{
				_response = (HttpWebResponse)_request.GetResponse();
				_reader = new StreamReader(_response.GetResponseStream());
				ret = Task.FromResult(_reader.ReadToEnd());
				// Only CR, LF and tab in the reply are mapped back to the 254/253/252 markers; BEL
				// is left as received.
				ret = Task.FromResult(ret.Result.Replace('\r', Strings.Chr(254)).Replace('\n', Strings.Chr(253)).Replace('\t', Strings.Chr(252)));
				if (_response != null) { _response.Close(); }
				this._request = null;
			}
			catch (Exception)
			{
				_response?.Close();
				Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
				this._request = null;
				ret = Task.FromResult("");
			}
			return ret;
	}

	public Task<byte[]> GetFileAsync(string serverFilePath)
	{
		Task<byte[]> ret;
		var serverAddress = GetServerAddress("ReadFile");

		HttpEncodeApiKey();

		_request = (HttpWebRequest)WebRequest.Create(serverAddress);
		_request.Method = "POST";
		_request.ContentType = "application/octet-stream";

		var stringData = _connectionsSetting.ApiKey + "~" + "~" + "~" + serverFilePath + "~";

		_byteData = Encoding.UTF8.GetBytes(stringData);
		_request.ContentLength = _byteData.Length;

		try
		{
			_postStream = _request.GetRequestStream();
			_postStream.Write(_byteData, 0, _byteData.Length);
		}
		catch (Exception ex)
		{
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
		}
		finally
		{
			_postStream?.Close();
		}

		try
		{
			_response = (HttpWebResponse)_request.GetResponse();
			MemoryStream memStream = new MemoryStream();
			_response.GetResponseStream().CopyTo(memStream);
			ret = Task.FromResult(memStream.ToArray());
			// An empty response body makes the method return a null task rather than a task
			// holding an empty array.
			if (ret.Result.Length == 0) ret = null;
			_response.Close();
			this._request = null;
		}
		catch (Exception ex)
		{
			_response?.Close();
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			this._request = null;
			ret = null;
		}
		return ret;

	}

	public Task<byte[]> GetFileAsync(string serverFilePath, int offset, int length)
	{
		Task<byte[]> ret;
		var serverAddress = GetServerAddress("ReadFile");

		HttpEncodeApiKey();

		_request = (HttpWebRequest)WebRequest.Create(serverAddress);
		_request.Method = "POST";
		_request.ContentType = "application/octet-stream";

		// The range form appends offset and length as decimal text with no trailing '~'. For
		// example, path "a.txt", offset 0 and length 512 give "<key>~~~a.txt~0~512".
		var stringData = _connectionsSetting.ApiKey + "~" + "~" + "~" + serverFilePath + "~" + offset + "~" + length;

		_byteData = Encoding.UTF8.GetBytes(stringData);
		_request.ContentLength = _byteData.Length;

		try
		{
			_postStream = _request.GetRequestStream();
			_postStream.Write(_byteData, 0, _byteData.Length);
		}
		catch (Exception ex)
		{
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
		}
		finally
		{
			_postStream?.Close();
		}

		try
		{
			_response = (HttpWebResponse)_request.GetResponse();

			MemoryStream memStream = new MemoryStream();
			_response.GetResponseStream().CopyTo(memStream);
			ret = Task.FromResult(memStream.ToArray());
			// As in the whole-file read, zero bytes returned yields a null task.
			if (ret.Result.Length == 0) ret = null;
			_response.Close();
			this._request = null;
		}
		catch (Exception ex)
		{
			_response?.Close();
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			this._request = null;
			ret = null;
		}
		return ret;

	}

	public Task<long> GetFileSizeAsync(string serverFilePath)
	{
		Task<long> ret;
		var serverAddress = GetServerAddress("GetFileSize");

		HttpEncodeApiKey();

		_request = (HttpWebRequest)WebRequest.Create(serverAddress);
		_request.Method = "POST";
		_request.ContentType = "text/text";

		var stringData = _connectionsSetting.ApiKey + "~" + "~" + "~" + serverFilePath + "~";

		_byteData = Encoding.UTF8.GetBytes(stringData);
		_request.ContentLength = _byteData.Length;

		try
		{
			_postStream = _request.GetRequestStream();
			_postStream.Write(_byteData, 0, _byteData.Length);
		}
		catch (Exception ex)
		{
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
		}
		finally
		{
			_postStream?.Close();
		}

		try
		{
			_response = (HttpWebResponse)_request.GetResponse();
			_reader = new StreamReader(_response.GetResponseStream());
			// The whole response body must be a decimal integer. Any other text makes long.Parse
			// throw, which lands in the catch below.
			ret = Task.FromResult(long.Parse(_reader.ReadToEnd()));
			_response.Close();
			this._request = null;
		}
		catch (Exception ex)
		{
			_response?.Close();
			Information.Err().Raise(Conversions.ToInteger("11000"), "Http web service error", null, null, null);
			this._request = null;
			ret = null;
		}
		return ret;
	}

	private Uri GetServerAddress(string method)
	{
		var progUrl = string.Format(".webhost.example/SolrifenNavigator.NavigatorWebService.svc/{0}", method);
		// A set BaseUrl (e.g. "http://127.0.0.1:8080/") replaces the fixed hosts below.
		if (!string.IsNullOrEmpty(_connectionsSetting?.BaseUrl))
			return new Uri(new Uri(_connectionsSetting.BaseUrl), progUrl.Substring(progUrl.IndexOf('/') + 1));

		string serverName;
		if (_connectionsSetting?.IsStaging == true)
		{
			serverName = "https://staging-services";
		}
		else
			serverName = string.Format("https://services{0}", _connectionsSetting.SelectedWebServer);

		return new Uri(string.Format("{0}{1}", serverName, progUrl));
	}

	private void HttpEncodeApiKey()
	{
		try
		{
			// Each character's code is written as uppercase hex with no padding and concatenated.
			// For example, server name "AB" gives 65 and 66, i.e. "4142", and the key becomes the
			// fixed prefix followed by "4142".
			int hexLength = _serverName.Length;
			string hexString = string.Empty;
			int i;
			for (i = 1; i <= hexLength; i += 1)
			{
				string charCode = Conversion.Hex(Strings.Asc(_serverName.Substring(i - 1, 1)));
				hexString = hexString + charCode;
			}
			// Any exception here, such as a null server name, is caught and ignored. In that case
			// ApiKey keeps whatever value it had before.
			_connectionsSetting.ApiKey = "API_KEY_PREFIX_" + hexString;
		}
		catch (Exception ex)
		{
		}
	}
}
}
