/*
 * Blocks the calling thread until an async delegate finishes. The delegate is started on the
 * thread pool through the default scheduler, so its awaits do not resume on the blocked caller's
 * context.
 */
using System;
using System.Threading;
using System.Threading.Tasks;

namespace Navigator.Core.Common
{
    public static class AsyncUtility
    {
        private static readonly TaskFactory _taskFactory = new
        TaskFactory(CancellationToken.None,
            TaskCreationOptions.None,
            TaskContinuationOptions.None,
            TaskScheduler.Default);
        /// <summary>
        /// Unwrap yields the delegate's own task, and GetResult rethrows that task's exception
        /// directly rather than as an AggregateException.
        /// </summary>
        public static void RunSync(Func<Task> task)
            => _taskFactory.StartNew(task)
           .Unwrap()
           .GetAwaiter()
           .GetResult();

        public static TResult RunSync<TResult>(Func<Task<TResult>> task)
            => _taskFactory.StartNew(task)
           .Unwrap()
           .GetAwaiter()
           .GetResult();
    }
}
