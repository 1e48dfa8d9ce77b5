/*
 * Builds the Making Tax Digital portal form for a DMS user. At construction it reads the MTD setup
 * and the branch VAT registration number from DMS records, fetches the current VAT return through
 * a DMS program, and assembles HMRC fraud-prevention headers. These values go into an HmrcConfig
 * and a dependency-injection container that holds the form, the view models, the token repository,
 * the user and the VAT return. The constructor also hooks DevExpress view-model creation so that
 * view models are resolved from that container.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Web;
using System.Windows.Forms;
using DevExpress.Utils.MVVM;
using DorleVo;
using DmsObjects;
using PrideRel;
using DevExpress.Mvvm;
using Microsoft.Extensions.DependencyInjection;
using Navigator.Authentication.Oauth2;
using Navigator.Plugins.Hmrc;
using Navigator.Plugins.Hmrc.Configuration;
using Navigator.Plugins.Win.Hmrc.Repositories;
using Navigator.Core.Common;

namespace Navigator.Plugins.Win.Hmrc;

public class MtdPortalFactory
{
    private IServiceProvider _services;
    public IServiceContainer ServiceContainer { get; private set; }
    /// <summary>
    /// One DMS data object serves both GetConfig and GetCurrentVatReturnFromDb, and the records
    /// "tmp", "Report", "config" and "vrn" all live in it.
    /// </summary>
    private readonly DorleVo.clsDmsData _dms = new();
    private readonly User _dmsUser;
    private readonly ITokenRepository _tokenRepository;
    private readonly DynamicArray _currentVatreturn;

    public MtdPortalFactory(User dmsUser, ITokenRepository tokenRepository)
    {
        _tokenRepository = tokenRepository;
        _dmsUser = dmsUser;
        // Both this call and the next read _dmsUser, so the assignments above must come first.
        // Both results must exist before ConfigureServices registers them.
        var config = GetConfig();
        _currentVatreturn = GetCurrentVatReturnFromDb();
        ConfigureServices(config);
        // Each DevExpress view-model request is answered from this instance's provider.
        // GetRequiredService throws if AddViewModels did not register the requested type.
        MVVMContextCompositionRoot.ViewModelCreate += (_, e) => 
        {
            e.ViewModel = _services.GetRequiredService(e.ViewModelType);
        };
    }
    
    public Form CreatePortal()
    {
        // The form is registered as a singleton, so repeated calls return the same instance from
        // this provider.
        return _services.GetService<FrmMakingTaxDigital>()!;
    }
    
    private DynamicArray GetCurrentVatReturnFromDb()
    {
        _dms.CreateRecordOnly("tmp");
        _dms.CreateRecordOnly("Report");
        // Field 1 of "tmp" gets the branch number and field 2 gets "1". The whole record is then
        // passed to the DMS program.
        _dms.set_data("tmp", 1, 0, 0, _dmsUser.BranchNo.ToString());
        _dms.set_data("tmp", 2, 0, 0, "1");
        var record = _dms.CallProg("WIN.VAT.CURRENT.REPORT", _dms.get_record("tmp"));
        return record;
    }

    private HmrcConfig GetConfig()
    {
        _dms.createrecord("config", "DMS.TEXT", "MTD.SETUP");
        // The value position used for fields 1, 3 and 4 of the setup record is 1 when field 5 is
        // "1" (sandbox) and 2 otherwise.
        var index = 2;
        var useSandbox = false;
        if (_dms.get_data("config", 5) == "1")
        {
            useSandbox = true;
            index = 1;
        }

        _dms.createrecord("vrn", "PARAMETERS", "BRANCHES.ALL");

        // The field number is the branch number plus one, so branch 0 reads field 1, value 3.
        var vrn = _dms.get_data("vrn", _dmsUser.BranchNo + 1, 3);
        IDictionary<string, string> fraudHeaders = new Dictionary<string, string>();
        // If building any header throws, the dictionary stays empty and the config is still built.
        try
        {
            fraudHeaders = SetFraudHeaders();
        }
        catch (Exception e)
        {
        }
        var baseUrl = _dms.get_data("config", 1, index);
        var config = new HmrcConfig(fraudHeaders, vrn, useSandbox)
        {
            AuthorisationEndPoint = baseUrl + "/oauth/authorize/",
            TokenEndPoint = baseUrl + "/oauth/token",
            RedirectUri = new UriBuilder("http://localhost")
            {
                Port = int.Parse(_dms.get_data("config", 2)),
            }.ToString(),
            ClientID = _dms.get_data("config", 3, index),
            ClientSecret = _dms.get_data("config", 4, index),
            ApiBaseUrl = baseUrl,
        };
        return config;
    }

    private IDictionary<string, string> SetFraudHeaders()
    {
        var screenHeight = Screen.PrimaryScreen.Bounds.Height.ToString();
        var screenWidth = Screen.PrimaryScreen.Bounds.Width.ToString();
        var dictionary = new Dictionary<string, string>
        {
            {"Gov-Client-Connection-Method", "DESKTOP_APP_DIRECT"},
            {
                "Gov-Client-Device-ID",
                GetMacAddress()
            },
            {"Gov-Client-User-IDs", "os="+Environment.UserName},
            {"Gov-Client-Timezone","UTC" + DateTimeOffset.Now.ToString("zzz", System.Globalization.CultureInfo.InvariantCulture) },
            {"Gov-Client-Local-IPs",String.Join(",", NetworkParams.GetLocalIpAddresses())??"" },
            {"Gov-Client-Local-IPs-Timestamp",ToHmrcTimestamp( DateTime.UtcNow) },
            {"Gov-Client-Screens", HttpUtility.UrlEncode("width="+screenWidth+"&height="+screenHeight+"&scaling-factor=1")},
            {"Gov-Client-Window-Size", "width="+screenWidth+"&height="+screenHeight},
            {"Gov-Vendor-Product-Name", "Navigator"},
            {"Gov-Vendor-Version", ReadNavigatorProductVersion()},
            {"Gov-Vendor-License-ID",  Sha256Hex(ReadSubscriptionId())},
        };
       
        return dictionary;
    }
    
    private static string GetMacAddress()
    {
        try
        {
           // A failure here yields an empty Device-ID instead of aborting the other headers.
           return NetworkParams.GetMacAddress();
        }
        catch (Exception e)
        {
            return "";
        }
    }
    
    private static string ReadNavigatorProductVersion()
    {
        var appData = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
        var navigatorExePath = Path.Combine(appData, "Navigator", "navigator.exe");
        
        // A missing navigator.exe gives null, like a missing product version, so the other
        // headers are still sent.
        try
        {
            var vi = FileVersionInfo.GetVersionInfo(navigatorExePath);
            return vi.ProductVersion?.Trim();
        }
        catch (Exception e)
        {
            return null;
        }
    }
    
    private static string ReadSubscriptionId()
    {
        var appData = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
        var path = Path.Combine(appData, "DmsNavigator", "ServerLocation.ini");
        // Only the trimmed first line is used, and an empty file gives null.
        var firstLine = File.ReadLines(path).FirstOrDefault();
        return firstLine?.Trim();
    }
    
    private static string Sha256Hex(string input)
    {
        using var sha = System.Security.Cryptography.SHA256.Create();
        // A null input is hashed as an empty string, so a 64-character hash is still returned.
        var bytes = System.Text.Encoding.UTF8.GetBytes(input ?? "");
        var hash = sha.ComputeHash(bytes);
        return BitConverter.ToString(hash).Replace("-", ""); // uppercase hex, length 64
    }
    
    private static string ToHmrcTimestamp(DateTime utc)
        => utc.ToUniversalTime().ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'", System.Globalization.CultureInfo.InvariantCulture);

    
    private void ConfigureServices(HmrcConfig  config)
    {
        var services = new ServiceCollection();
        
         services.AddViewModels();
        
         services.AddSingleton<FrmMakingTaxDigital>();
         // Each resolution creates a new HmrcService from the same token repository and config.
         services.AddTransient<IVatService>(s =>
         {
             var hmrcService =  new HmrcService(_tokenRepository,config);
             return hmrcService.VatService;
         });
         // These register the instances built in the constructor, so the form and view models can
         // receive them by constructor injection.
         services.AddSingleton(_tokenRepository);
         services.AddSingleton(_dmsUser);
         services.AddSingleton(_currentVatreturn);
         services.AddTransient<IVatReturnSubmissionReceiptService>(s => new VatReturnSubmissionReceiptService());
         _services = services.BuildServiceProvider();
    }
}
