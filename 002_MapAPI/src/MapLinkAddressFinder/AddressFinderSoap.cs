namespace MapAPI.MapLinkAddressFinder {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://webservices.maplink2.com.br", ConfigurationName="MapLinkAddressFinder.AddressFinderSoap")]
    public interface AddressFinderSoap {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/findPOI", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.findPOIResponse findPOI(MapAPI.MapLinkAddressFinder.findPOIRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/findPOI", ReplyAction="*")]
        System.IAsyncResult BeginfindPOI(MapAPI.MapLinkAddressFinder.findPOIRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.findPOIResponse EndfindPOI(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/findAddress", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.findAddressResponse findAddress(MapAPI.MapLinkAddressFinder.findAddressRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/findAddress", ReplyAction="*")]
        System.IAsyncResult BeginfindAddress(MapAPI.MapLinkAddressFinder.findAddressRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.findAddressResponse EndfindAddress(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/findRoad", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.findRoadResponse findRoad(MapAPI.MapLinkAddressFinder.findRoadRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/findRoad", ReplyAction="*")]
        System.IAsyncResult BeginfindRoad(MapAPI.MapLinkAddressFinder.findRoadRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.findRoadResponse EndfindRoad(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/findDistrict", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.findDistrictResponse findDistrict(MapAPI.MapLinkAddressFinder.findDistrictRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/findDistrict", ReplyAction="*")]
        System.IAsyncResult BeginfindDistrict(MapAPI.MapLinkAddressFinder.findDistrictRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.findDistrictResponse EndfindDistrict(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getAddress", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.getAddressResponse getAddress(MapAPI.MapLinkAddressFinder.getAddressRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getAddress", ReplyAction="*")]
        System.IAsyncResult BegingetAddress(MapAPI.MapLinkAddressFinder.getAddressRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.getAddressResponse EndgetAddress(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getXY", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.getXYResponse getXY(MapAPI.MapLinkAddressFinder.getXYRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getXY", ReplyAction="*")]
        System.IAsyncResult BegingetXY(MapAPI.MapLinkAddressFinder.getXYRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.getXYResponse EndgetXY(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRoadXY", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.getRoadXYResponse getRoadXY(MapAPI.MapLinkAddressFinder.getRoadXYRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRoadXY", ReplyAction="*")]
        System.IAsyncResult BegingetRoadXY(MapAPI.MapLinkAddressFinder.getRoadXYRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.getRoadXYResponse EndgetRoadXY(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getXYRadiusWithMap", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.getXYRadiusWithMapResponse getXYRadiusWithMap(MapAPI.MapLinkAddressFinder.getXYRadiusWithMapRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getXYRadiusWithMap", ReplyAction="*")]
        System.IAsyncResult BegingetXYRadiusWithMap(MapAPI.MapLinkAddressFinder.getXYRadiusWithMapRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.getXYRadiusWithMapResponse EndgetXYRadiusWithMap(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/findCity", ReplyAction="*")]
        MapAPI.MapLinkAddressFinder.findCityResponse findCity(MapAPI.MapLinkAddressFinder.findCityRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/findCity", ReplyAction="*")]
        System.IAsyncResult BeginfindCity(MapAPI.MapLinkAddressFinder.findCityRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkAddressFinder.findCityResponse EndfindCity(System.IAsyncResult result);
    }
}
