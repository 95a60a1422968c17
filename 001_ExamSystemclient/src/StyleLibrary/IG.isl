<?xml version="1.0" encoding="utf-8"?>
<!-- 默认风格：不改变控件外观 -->
<styleLibrary>
  <styleSets defaultStyleSet="Default">
    <styleSet name="Default" />
  </styleSets>
</styleLibrary>
