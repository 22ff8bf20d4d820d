@echo off
rem 连接助手：列出已连接的设备。USB 调试打开后，在手机上允许本电脑调试。
adb devices
pause
