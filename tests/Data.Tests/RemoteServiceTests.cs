// The RemoteService of dl_lookups, hosted by .NET Remoting over HTTP on 127.0.0.1: a client fills a data set through it
// and writes a change back.
using System;
using System.Collections;
using System.Runtime.Remoting;
using System.Runtime.Remoting.Channels;
using System.Runtime.Remoting.Channels.Http;
using System.Runtime.Serialization.Formatters;
using C1.Data;
using Xunit;
using ds_lu_UOM = dl_lookups.DataObjects.ds_lu_UOM;

namespace Data.Tests
{
    public class RemoteServiceTests : IDisposable
    {
        private readonly HttpChannel _channel;

        public RemoteServiceTests()
        {
            StandInDatabase.StandInDatabase.Create();
            Hashtable properties = new Hashtable { { "name", "Data.Tests" }, { "port", 0 }, { "bindTo", "127.0.0.1" } };
            _channel = new HttpChannel(properties, new BinaryClientFormatterSinkProvider(),
                new BinaryServerFormatterSinkProvider { TypeFilterLevel = TypeFilterLevel.Full });
            ChannelServices.RegisterChannel(_channel, false);
            RemotingConfiguration.RegisterWellKnownServiceType(typeof(dl_lookups.RemoteService), "dl_lookups.rem", WellKnownObjectMode.SingleCall);
        }

        public void Dispose()
        {
            ChannelServices.UnregisterChannel(_channel);
        }

        [Fact]
        public void AClientFillsADataSetAndWritesAChangeBack()
        {
            C1DataSet local = new C1DataSet(new dl_lookups.DataClass().Schema_lookups, "ds_lu_UOM");
            ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(local, "UOM")).UOMDesc = "g";
            local.Update();
            RemoteDataService service = (RemoteDataService)Activator.GetObject(typeof(dl_lookups.RemoteService), _channel.GetUrlsForUri("dl_lookups.rem")[0]);

            C1DataSet ds = service.Fill("ds_lu_UOM");
            ds_lu_UOM.UOMRow.Obj(new C1DataRow(ds.Tables["UOM"].Rows[0])).UOMDesc = "gram";
            service.Update(ds.GetChanges());

            C1DataSet again = LookupsTests.Filled(new dl_lookups.DataClass().Schema_lookups, "ds_lu_UOM");
            Assert.Equal("gram", ds_lu_UOM.UOMRow.Obj(new C1DataRow(again.Tables["UOM"].Rows[0])).UOMDesc);
        }
    }
}
