/*
 * Builds Polly policies for HTTP calls that react to transient errors: network exceptions, 5xx
 * responses and 408 responses.
 */
using System;
using System.Net.Http;
using Polly;
using Polly.Extensions.Http;

namespace Navigator.Core.Data.DataService.Api.Policies
{
    public static class PolicyFactory
    {
        public static IAsyncPolicy<HttpResponseMessage> GetCircuitBreakerPolicy()
        {
            PolicyBuilder<HttpResponseMessage> transientPolicy = HttpPolicyExtensions.HandleTransientHttpError();
            // Opens after a single handled failure and then rejects calls for 30 seconds.
            return transientPolicy.CircuitBreakerAsync(1, TimeSpan.FromSeconds(30));
        }

        public static IAsyncPolicy<HttpResponseMessage> GetRetryPolicy()
        {
            var delay = TimeSpan.FromSeconds(2);
            int retryAttempts = 1;
            PolicyBuilder<HttpResponseMessage> transientPolicy = HttpPolicyExtensions.HandleTransientHttpError();
            // One retry after a fixed two-second wait, so at most two attempts.
            return transientPolicy.WaitAndRetryAsync(retryAttempts, i => delay);
        }
    }//end-class
}//end-ns
