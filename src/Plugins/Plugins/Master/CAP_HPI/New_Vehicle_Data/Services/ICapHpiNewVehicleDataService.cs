/*
 * Declares asynchronous fetches of new-vehicle data sets (option bundles, colours, P11D data and
 * standard equipment), each taking the same NewVehicleDataRequest and returning a
 * CAPDataSetResult.
 */
using Plugins.Master.CAP_HPI.New_Vehicle_Data.Models;
using CapHpiNewVehicleDataServiceReference;
using System.ServiceModel;
using System.ServiceModel.Channels;
using System.Threading.Tasks;

namespace Plugins.Master.CAP_HPI.New_Vehicle_Data.Services
{
    public interface ICapHpiNewVehicleDataService
    {
        Task<CAPDataSetResult> GetNewVehicleOptionsBundleAsync(NewVehicleDataRequest request);
        Task<CAPDataSetResult> GetNewVehicleColoursAsync(NewVehicleDataRequest request);
        Task<CAPDataSetResult> GetNewVehicleP11DDataAsync(NewVehicleDataRequest request);
        Task<CAPDataSetResult> GetNewVehicleStandardEquipmentAsync(NewVehicleDataRequest request);
    }
}
