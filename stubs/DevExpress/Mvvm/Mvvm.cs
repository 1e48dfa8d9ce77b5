// Stand-in for DevExpress DevExpress.Mvvm and DevExpress.Utils.MVVM (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.Mvvm
{
	public interface IServiceContainer { }
	public interface IDialogService { }
}

namespace DevExpress.Mvvm.DataAnnotations
{
	[AttributeUsage(AttributeTargets.Class)]
	public class POCOViewModelAttribute : Attribute { }
}

namespace DevExpress.Mvvm.POCO
{
	public static class ViewModelSource
	{
		/// <summary>No proxy type is generated here: a view model is its own POCO type.</summary>
		public static Type GetPOCOType(Type type) => type;
		public static object Create(Type type) => Activator.CreateInstance(type);
		public static T Create<T>() where T : class, new() => new T();
	}
}

namespace DevExpress.Utils.MVVM
{
	public class ViewModelCreateEventArgs : EventArgs
	{
		public ViewModelCreateEventArgs(Type viewModelType) { ViewModelType = viewModelType; }
		public Type ViewModelType { get; }
		public object ViewModel { get; set; }
	}

	/// <summary>Where MVVM contexts get their view models: a ViewModelCreate handler may supply them.</summary>
	public static class MVVMContextCompositionRoot
	{
		public static event EventHandler<ViewModelCreateEventArgs> ViewModelCreate;
		internal static object Create(Type type)
		{
			var e = new ViewModelCreateEventArgs(type);
			ViewModelCreate?.Invoke(null, e);
			return e.ViewModel ?? Activator.CreateInstance(type);
		}
	}

	/// <summary>Gives its container control one view model of ViewModelType, made on first request.</summary>
	public class MVVMContext : Component, ISupportInitialize
	{
		Type viewModelType;
		object viewModel;
		public MVVMContext() { }
		public MVVMContext(IContainer container) { container?.Add(this); }
		public ContainerControl ContainerControl { get; set; }
		public Type ViewModelType { get => viewModelType; set { if (value != viewModelType) viewModel = null; viewModelType = value; } }
		public object GetViewModel() => viewModel ?? (viewModel = viewModelType == null ? null : MVVMContextCompositionRoot.Create(viewModelType));
		public TViewModel GetViewModel<TViewModel>() => (TViewModel)GetViewModel();
		public void BeginInit() { }
		public void EndInit() { }
	}
}
