/*
 * Records one MOT test with a typed completion date, a text expiry date, the result and a test
 * number. The odometer value is an int paired with a separate unit string. The test also carries a
 * list of RfrAndComment entries, each with a type, text and Dangerous flag.
 */
using System;
using System.Collections.Generic;

namespace Plugins.Master.AutoTrader.API
{
    public class VehicleMotTestData
    {
        public DateTime CompletedDate { get; set; }

        public string ExpiryDate { get; set; }

        public string TestResult { get; set; }

        public int OdometerValue { get; set; }

        public string OdometerUnit { get; set; }

        public string MotTestNumber { get; set; }

        public List<RfrAndComment> RfrAndComments { get; set; }
    }

    public class RfrAndComment
    {
        public string Type { get; set; }

        public string Text { get; set; }

        public bool Dangerous { get; set; }
    }
}
