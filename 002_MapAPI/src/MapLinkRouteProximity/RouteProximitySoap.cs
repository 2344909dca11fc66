namespace MapAPI.MapLinkRouteProximity {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    [System.ServiceModel.ServiceContractAttribute(Namespace="http://webservices.maplink2.com.br", ConfigurationName="MapLinkRouteProximity.RouteProximitySoap")]
    public interface RouteProximitySoap {
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximityTotals", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximityTotalsResponse getRouteProximityTotals(MapAPI.MapLinkRouteProximity.getRouteProximityTotalsRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximityTotals", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximityTotals(MapAPI.MapLinkRouteProximity.getRouteProximityTotalsRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximityTotalsResponse EndgetRouteProximityTotals(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/GetRouteProximityTotalsBatch", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchResponse GetRouteProximityTotalsBatch(MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/GetRouteProximityTotalsBatch", ReplyAction="*")]
        System.IAsyncResult BeginGetRouteProximityTotalsBatch(MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.GetRouteProximityTotalsBatchResponse EndGetRouteProximityTotalsBatch(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximity", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximityResponse getRouteProximity(MapAPI.MapLinkRouteProximity.getRouteProximityRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximity", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximity(MapAPI.MapLinkRouteProximity.getRouteProximityRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximityResponse EndgetRouteProximity(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximityList", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximityListResponse getRouteProximityList(MapAPI.MapLinkRouteProximity.getRouteProximityListRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximityList", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximityList(MapAPI.MapLinkRouteProximity.getRouteProximityListRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximityListResponse EndgetRouteProximityList(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximitySummary", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximitySummaryResponse getRouteProximitySummary(MapAPI.MapLinkRouteProximity.getRouteProximitySummaryRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximitySummary", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximitySummary(MapAPI.MapLinkRouteProximity.getRouteProximitySummaryRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximitySummaryResponse EndgetRouteProximitySummary(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximityDescription", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionResponse getRouteProximityDescription(MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximityDescription", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximityDescription(MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximityDescriptionResponse EndgetRouteProximityDescription(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(Action="http://webservices.maplink2.com.br/getRouteProximityWithMap", ReplyAction="*")]
        MapAPI.MapLinkRouteProximity.getRouteProximityWithMapResponse getRouteProximityWithMap(MapAPI.MapLinkRouteProximity.getRouteProximityWithMapRequest request);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="http://webservices.maplink2.com.br/getRouteProximityWithMap", ReplyAction="*")]
        System.IAsyncResult BegingetRouteProximityWithMap(MapAPI.MapLinkRouteProximity.getRouteProximityWithMapRequest request, System.AsyncCallback callback, object asyncState);
        
        MapAPI.MapLinkRouteProximity.getRouteProximityWithMapResponse EndgetRouteProximityWithMap(System.IAsyncResult result);
    }
}
