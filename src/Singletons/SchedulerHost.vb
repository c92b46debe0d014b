' Shares one Quartz scheduler, the factory's default, obtained by blocking on its task.
Imports Quartz

Namespace Singletons
Module SchedulerHost

    Property Scheduler() As Quartz.IScheduler = Quartz.Impl.StdSchedulerFactory.GetDefaultScheduler().Result
End Module
End Namespace
