<?xml version="1.0" encoding="utf-8"?>
<!-- Placeholder style library: no styles; the controls keep their own appearance. -->
<styleLibrary />
