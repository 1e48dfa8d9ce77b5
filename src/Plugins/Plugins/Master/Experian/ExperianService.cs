using Plugins.Master.Experian.Cap;
using Plugins.Master.Experian.Glasses;
using ExperianAutomotiveService;
using System;
using System.Threading.Tasks;

namespace Plugins.Master.Experian
{
    public abstract class ExperianService
    {
        /// <summary>
        /// SOAP client
        /// </summary>
        protected readonly MXINLiteSoapClient _mxinService;

        /// <summary>
        /// Data to provide to Server
        /// </summary>
        protected readonly VehicleDataInput _input;

        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="userName"></param>
        /// <param name="password"></param>
        public ExperianService(string userName, string password)
        {
            // All derived services call this fixed endpoint with the SOAP 1.1 binding.
            _mxinService = new MXINLiteSoapClient(MXINLiteSoapClient.EndpointConfiguration.MXINLiteSoap, Plugins.Master.Common.PluginSettings.ExperianAddress);

            // One input instance per service object, and derived methods mutate it, so a single
            // instance must not serve concurrent calls.
            _input = new VehicleDataInput();
            _input.IsLive = true;

            _input.Username = userName;
            _input.Password = password;
            _input.PerformanceAndConsumptionData = false;
            _input.MileageCheckRequired = false;
            _input.InlineDocuments = false;
            _input.WeightAndDimensionsData = false;
            _input.PlateChanges = false;
            _input.EngineAndTechnicalData = false;
            // Asks for the HTML document template.
            _input.Documents = "AUTOHTMLTEMPLATE";
        }

        /// <summary>
        /// Invoke connection to experian server to capture the vehicle data.
        /// </summary>
        /// <param name="input"></param>
        /// <returns>VehicleDataOutput</returns>
        public virtual async Task<VehicleDataOutput> GetVehicleDataAsync(VehicleDataInput input)
        {
            return await _mxinService.GetVehicleDataAsync(input);
        }
    }
}
